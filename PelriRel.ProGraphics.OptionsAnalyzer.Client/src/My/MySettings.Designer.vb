Namespace My
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "14.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property UseHistVol() As Boolean
        Get
            Return CType(Me("UseHistVol"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UseHistVol") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property UseDividends() As Boolean
        Get
            Return CType(Me("UseDividends"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UseDividends") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("50.0")> _
    Public Property DefaultStockPrice() As Decimal
        Get
            Return CType(Me("DefaultStockPrice"), Decimal)
        End Get
        Set(ByVal value As Decimal)
            Me("DefaultStockPrice") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
    Public Property DefaultVolatility() As Decimal
        Get
            Return CType(Me("DefaultVolatility"), Decimal)
        End Get
        Set(ByVal value As Decimal)
            Me("DefaultVolatility") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.025")> _
    Public Property DefaultTBill() As Decimal
        Get
            Return CType(Me("DefaultTBill"), Decimal)
        End Get
        Set(ByVal value As Decimal)
            Me("DefaultTBill") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.005")> _
    Public Property DefaultDiv() As Decimal
        Get
            Return CType(Me("DefaultDiv"), Decimal)
        End Get
        Set(ByVal value As Decimal)
            Me("DefaultDiv") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property LastGroupSelected() As Short
        Get
            Return CType(Me("LastGroupSelected"), Short)
        End Get
        Set(ByVal value As Short)
            Me("LastGroupSelected") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
    Public Property ChartQuality() As Integer
        Get
            Return CType(Me("ChartQuality"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ChartQuality") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property LastUpdateID() As Integer
        Get
            Return CType(Me("LastUpdateID"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("LastUpdateID") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property Version() As String
        Get
            Return CType(Me("Version"), String)
        End Get
        Set(ByVal value As String)
            Me("Version") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property UpdateMessage() As String
        Get
            Return CType(Me("UpdateMessage"), String)
        End Get
        Set(ByVal value As String)
            Me("UpdateMessage") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property ForceUpdate() As Boolean
        Get
            Return CType(Me("ForceUpdate"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ForceUpdate") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property UpdateURL() As String
        Get
            Return CType(Me("UpdateURL"), String)
        End Get
        Set(ByVal value As String)
            Me("UpdateURL") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property ShowProbabilityLines() As Boolean
        Get
            Return CType(Me("ShowProbabilityLines"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ShowProbabilityLines") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
    Public Property OptionDataMode() As Integer
        Get
            Return CType(Me("OptionDataMode"), Integer)
        End Get
        Set(value As Integer)
            Me("OptionDataMode") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property ShowAdjustedDataMarksOnGraph() As Boolean
        Get
            Return CType(Me("ShowAdjustedDataMarksOnGraph"), Boolean)
        End Get
        Set(value As Boolean)
            Me("ShowAdjustedDataMarksOnGraph") = value
        End Set
    End Property
End Class
End Namespace
