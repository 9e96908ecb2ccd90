''' <summary>
''' Shows a BinaryContact outside this process. Its bytes are written to a file in the user's
''' Documents folder under BinaryContactInfo, then the file is handed to the shell's open verb so
''' whatever program is registered for its extension displays it. The extension is looked up in
''' ComboData by contact type, so ComboDrivers must be set before use. Any exception along the way
''' is shown in a message box instead of being thrown.
''' </summary>
Public Class OutOfProcBinaryViewer
    Implements IBinaryContactViewer

    Private _ComboDrivers As ComboData

    Public WriteOnly Property ComboDrivers() As ComboData
        Set(ByVal value As ComboData)
            _ComboDrivers = value
        End Set
    End Property
    Public Sub New()
    End Sub
    Public Sub New(ByRef ComboDrivers As ComboData)
        _ComboDrivers = ComboDrivers
    End Sub
    Public Sub ShowBinaryContactData(ByRef Contact As BinaryContact) Implements IBinaryContactViewer.ShowBinaryContactData
        Try
            Dim FilePath As String
            FilePath = SaveContactDataToTemp(Contact)
            DisplayContact(FilePath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The file name is the reference table name, the reference id and the looked-up extension,
    ''' e.g. Orders, 42 and pdf give Orders42.pdf; FileMode.Create overwrites an earlier file of
    ''' that name.
    ''' </summary>
    Private Function SaveContactDataToTemp(ByRef Contact As BinaryContact) As String
        Dim FileExtension As String = _ComboDrivers.BinaryContactTypes.FindByBinaryContactTypeID(CShort(Contact.TypeID)).FileExtension.ToString
        Dim FileNameNoExtension As String = Contact.ReferenceTableName & Contact.ReferenceID
        Dim FilePath As String = GetTempPath(String.Format("{0}.{1}", FileNameNoExtension, FileExtension))
        Using fs As New IO.FileStream(FilePath, IO.FileMode.Create)
            fs.Write(Contact.ContactBytes, 0, Contact.ContactBytes.Length)
        End Using
        Return FilePath
    End Function
    Private Sub DisplayContact(ByRef FilePath As String)
        Dim startInfo As New ProcessStartInfo(FilePath)
        startInfo.Verb = "open"
        startInfo.UseShellExecute = True
        Process.Start(startInfo)
    End Sub
    Private Function GetTempPath(ByVal p_LabelFileName As String) As String
        Dim strTempPat As String = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim todayText As String = Today.ToShortDateString.Replace("/", "_")
        strTempPat = IO.Path.Combine(strTempPat, "BinaryContactInfo")
        If Not System.IO.Directory.Exists(strTempPat) Then
            System.IO.Directory.CreateDirectory(strTempPat)
        End If
        strTempPat = IO.Path.Combine(strTempPat, p_LabelFileName)
        Return strTempPat
    End Function
End Class
