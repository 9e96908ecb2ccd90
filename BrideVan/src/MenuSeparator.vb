''' <summary>
''' Menu entry whose caption is a single hyphen, which Windows Forms menus draw as a separator line.
''' </summary>
Public Class MenuSeparator
	Inherits cMenuInfo

	Sub New()
		MyBase.New("-")
	End Sub
End Class
