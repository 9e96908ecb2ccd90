' Carries a shipment-package step whose only data is a package type number. Init reads it from a
' PackageTypeID child of an XML node, MyElements writes it back as that single element, and
' Execute writes a console line and marks the step as succeeded.
Imports System.Text
Imports System.IO
Imports System.Xml
<Serializable()> _
Public Class cAddShipmentPackageAction
    Inherits cOrderActionBase
    Public Const oaAddShipmentPackage As String = "AddShipmentPackage"


    Private m_PackageTypeID As Integer

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaAddShipmentPackage
        End Get
    End Property
    Public Overrides Sub Init(ByRef myNode As XmlNode)
        StepOrder = myNode.Attributes("stepOrder").Value
        StepOrder = myNode.Attributes("stepOrder").Value
        For Each mychild As XmlNode In myNode
            Select Case mychild.Name
                Case "PackageTypeID"
                    ' The text is converted to Integer implicitly, so non-numeric text throws
                    ' InvalidCastException. Without this child, the value stays 0.
                    PackageTypeID = mychild.InnerText
                Case Else

            End Select
        Next
    End Sub


    Public Overrides Function MyElements() As String
        Dim mysb As New StringBuilder
        Dim myio As New StringWriter(mysb)
        Dim mytx As New XmlTextWriter(myio)
        mytx.WriteElementString("PackageTypeID", Me.PackageTypeID)

        mytx.Close()
        myio.Close()
        Return mysb.ToString
    End Function
    Public Overrides Sub Execute()
        Console.WriteLine("Execute Ship Item")
        ActionSuccess = True
        StatusMessage = "Ship Item Executed."


    End Sub


    Public Property PackageTypeID() As Integer
        Get
            Return m_PackageTypeID
        End Get
        Set(ByVal value As Integer)
            m_PackageTypeID = value
        End Set
    End Property

End Class
