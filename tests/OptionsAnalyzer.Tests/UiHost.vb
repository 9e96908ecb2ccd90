Imports System.Reflection
Imports System.Windows.Forms
Imports PelriRel
Imports PelriRel.ProGraphics.OptionsAnalyzer.Client

''' <summary>
''' The analyzer control in a window, started the way FrmMain starts it. Init reads the user and
''' region from the program's command line, which a test run lacks, so the host sets those two and
''' runs the rest of Init's steps. Message boxes and dialogs the analyzer opens are answered by
''' Answer, and their texts kept in Messages.
''' </summary>
Friend NotInheritable Class UiHost
    Implements IDisposable

    Public ReadOnly Window As Form
    Public ReadOnly Analyzer As Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Handles each modal dialog; by default a message box gets its first button.</summary>
    Public Answer As Action(Of Form)
    Private ReadOnly _dialogTimer As System.Windows.Forms.Timer

    Public Sub New(Optional userId As Integer = 1)
        OptionsAnalyzerSettings.Instance.LoadSettings()
        Window = New Form With {.Width = 1100, .Height = 760}
        Analyzer = New Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer With {.Dock = DockStyle.Fill}
        Window.Controls.Add(Analyzer)
        _dialogTimer = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler _dialogTimer.Tick, AddressOf AnswerDialogs
        _dialogTimer.Start()
        Window.Show()

        SetField("_userId", userId)
        OptionsAnalyzerSettings.Instance.SelectedRegion = RegionCode.US
        Global.PelriRel.ProGraphics.ThreadRegionizer.SetLocalization(OptionsAnalyzerSettings.Instance.ProductRegionCulture, True)
        Analyzer.panelPL.Width = 0
        Call_("FillGraphTypeCombo")
        Call_("FillTotalLabels")
        ' GetSamplesFromXML reads the program's folder; a test run's program is the test host,
        ' so the same files are read from the tests' folder.
        Dim samples As New DataSet
        samples.ReadXmlSchema(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SamplesSchema.xml"))
        samples.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Samples.xml"))
        SetField("_samples", samples)
        Call_("ApplySamplesFilter", 0S)
        Analyzer.cboSampleGroups.SelectedIndex = 0
        Analyzer.dpCurrentDate.Value = CDate(Call_("GetLatestDate"))
        Analyzer.ShowSampleTradesPage()
        Call_("ResetGridLayout", Analyzer.grdStock)
        Call_("ResetGridLayout", Analyzer.grdOptions)
        Call_("LoadSavedGridLayouts")
        Call_("FillGridContractsDropdown")
        Analyzer.SelectedTradeInformationControl.Initialize(CDate(Call_("GetLatestDate")))
        SetField("_optionsAnalyzerPresenter", New OptionsAnalyzerPresenter(Analyzer))
        Pump()
    End Sub

    Public ReadOnly Property LatestDate As Date
        Get
            Return CDate(Call_("GetLatestDate"))
        End Get
    End Property

    Public ReadOnly Property Plays As clsOptionPlays
        Get
            Return DirectCast(GetField("_optionPlays"), clsOptionPlays)
        End Get
    End Property

    Public ReadOnly Property CurrentTrade As TradeInformation
        Get
            Return DirectCast(GetField("_currentTradeInformation"), TradeInformation)
        End Get
    End Property

    ''' <summary>Calls a member of the analyzer, public or not.</summary>
    Public Function Call_(name As String, ParamArray args As Object()) As Object
        Dim types = args.Select(Function(a) a.GetType()).ToArray()
        Dim method = GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, types, Nothing)
        If method Is Nothing Then method = GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Try
            Return method.Invoke(Analyzer, args.Concat(Enumerable.Repeat(Type.Missing, method.GetParameters().Length - args.Length)).ToArray())
        Catch ex As TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Throw
        End Try
    End Function

    ''' <summary>A field of the analyzer; a WithEvents field is read through its property.</summary>
    Public Function GetField(name As String) As Object
        Dim field = GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
        If field IsNot Nothing Then Return field.GetValue(Analyzer)
        Return GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Analyzer)
    End Function

    Public Sub SetField(name As String, value As Object)
        Dim field = GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
        If field IsNot Nothing Then
            field.SetValue(Analyzer, value)
        Else
            GetType(Global.PelriRel.ProGraphics.OptionsAnalyzer.Client.OptionsAnalyzer).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Analyzer, value)
        End If
    End Sub

    ''' <summary>Clicks the name of the sample or saved trade card with that name, as a user adds it.</summary>
    Public Sub ClickTrade(tradeName As String, Optional columnKey As String = "TradeName")
        Dim grid = Analyzer.grdSamples
        SelectRow(grid, Function(row) CStr(row.Cells("TradeName").Value) = tradeName)
        Call_("grdSamples_LinkClicked", grid, New Janus.Windows.GridEX.ColumnActionEventArgs(grid.RootTable.Columns(columnKey)))
        Pump()
    End Sub

    ''' <summary>Selects the first row that matches, as a click on it does.</summary>
    Public Shared Sub SelectRow(grid As Janus.Windows.GridEX.GridEX, match As Func(Of Janus.Windows.GridEX.GridEXRow, Boolean))
        Dim view = AllControls(grid).OfType(Of DataGridView)().First()
        Dim index = grid.GetRows().First(match).RowIndex
        view.ClearSelection()
        view.CurrentCell = view.Rows(index).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        view.Rows(index).Selected = True
    End Sub

    ''' <summary>Lets the window handle what is waiting, as its message loop would.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            If Not openForm.Modal OrElse Not openForm.Visible Then Continue For
            Dim textField = openForm.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If textField IsNot Nothing Then Messages.Add(CStr(textField.GetValue(openForm)))
            If Answer IsNot Nothing Then
                Answer(openForm)
            ElseIf textField IsNot Nothing Then
                ClickButton(openForm, Nothing)
            Else
                openForm.Close()
            End If
        Next
    End Sub

    ''' <summary>Clicks the dialog's button with that text (ignoring the ampersand), or its first.</summary>
    Public Shared Sub ClickButton(dialog As Form, text As String)
        Dim buttons = AllControls(dialog).OfType(Of Button)().ToList()
        Dim button = buttons.FirstOrDefault(Function(b) text IsNot Nothing AndAlso b.Text.Replace("&", "") = text)
        If button Is Nothing Then
            Dim field = dialog.GetType().GetField("buttons", BindingFlags.Instance Or BindingFlags.NonPublic)
            If field IsNot Nothing Then buttons.AddRange(DirectCast(field.GetValue(dialog), Button()).Where(Function(b) b IsNot Nothing))
            button = If(buttons.FirstOrDefault(Function(b) text IsNot Nothing AndAlso b.Text.Replace("&", "") = text), buttons.FirstOrDefault())
        End If
        button.PerformClick()
    End Sub

    Public Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _dialogTimer.Stop()
        Window.Dispose()
    End Sub

End Class
