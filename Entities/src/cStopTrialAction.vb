' Carries the data of a trial-ending step: trial and change-type identifiers, the new and previous
' end dates, who made the change, and two reason strings. An instance can be filled either by the
' full constructor or by Init from a step node's child elements. MyElements writes all seven
' values back as elements that Init can read. Execute prints the change type and end date, then
' records success and a status message in inherited members.
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System
<Serializable()> _
Public Class cStopTrialAction
    Inherits cOrderActionBase

#Region " Constants "

    Public Const oaStopTrialAction As String = "StopTrial"

#End Region

#Region " Private Data Members "

    Private _trialID As Integer
    Private _trialChangeTypeId As Integer
    Private _trialEndDate As DateTime
    Private _modifiedBy As Integer
    Private _reason As String
    Private _originalTrialEnd As DateTime
    Private _selectedReason As String


#End Region

#Region " Constructor "

    ''' <summary>
    ''' Leaves integers at 0, strings at Nothing and dates at Date.MinValue until Init or the
    ''' setters assign them.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Copies each argument into its matching field without checks. trialEnd goes to TrialEnd and
    ''' originalTrialEnd goes to OriginalTrialEnd, so swapping those two arguments would silently
    ''' swap the dates.
    ''' </summary>
    Public Sub New(ByVal trialId As Integer, ByVal trialChangeTypeId As Integer, ByVal trialEnd As DateTime, ByVal modifiedBy As Integer, ByVal reason As String, ByVal originalTrialEnd As DateTime, ByVal selectedreason As String)

        _trialID = trialId
        _trialChangeTypeId = trialChangeTypeId
        _trialEndDate = trialEnd
        _modifiedBy = modifiedBy
        _reason = reason
        _originalTrialEnd = originalTrialEnd
        _selectedReason = selectedreason
    End Sub
    Public Property SelectedReason() As String
        Get
            Return _selectedReason
        End Get
        Set(ByVal value As String)
            _selectedReason = value
        End Set
    End Property


#End Region

#Region " Public Properites "

    Public Property TrialID() As Integer
        Get
            Return _trialID
        End Get
        Set(ByVal value As Integer)
            _trialID = value
        End Set
    End Property


    Public Property TrialChangeTypeID() As Integer
        Get
            Return _trialChangeTypeId
        End Get
        Set(ByVal value As Integer)
            _trialChangeTypeId = value
        End Set
    End Property


    Public Property TrialEnd() As DateTime
        Get
            Return _trialEndDate
        End Get
        Set(ByVal value As DateTime)
            _trialEndDate = value
        End Set
    End Property


    Public Property ModifiedBy() As Integer
        Get
            Return _modifiedBy
        End Get
        Set(ByVal value As Integer)
            _modifiedBy = value
        End Set
    End Property

    Public Property Reason() As String
        Get
            Return _reason
        End Get
        Set(ByVal value As String)
            _reason = value
        End Set
    End Property

    Public Property OriginalTrialEnd() As DateTime
        Get
            Return _originalTrialEnd
        End Get
        Set(ByVal value As DateTime)
            _originalTrialEnd = value
        End Set
    End Property

#End Region

#Region " Public Methods "

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaStopTrialAction
        End Get
    End Property


    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)

        ' Throws if stepOrder is missing or not an integer, before any child is read.
        StepOrder = CInt(myNode.Attributes("stepOrder").Value)

        For Each node As XmlNode In myNode
            ' Exact, case-sensitive names are required. Other children are ignored, and a repeated
            ' element keeps the last value.
            Select Case node.Name

                Case "ModifiedBy"

                    ModifiedBy = CInt(node.InnerText)

                Case "TrialID"

                    TrialID = CInt(node.InnerText)

                Case "TrialChangeTypeID"

                    TrialChangeTypeID = CInt(node.InnerText)

                Case "TrialEnd"

                    ' CDate uses the current culture. Text that is not a date throws and stops the
                    ' loop, so fields later in the node stay unset.
                    TrialEnd = CDate(node.InnerText)

                Case "Reason"

                    Reason = node.InnerText

                Case "OriginalTrialEnd"

                    OriginalTrialEnd = CDate(node.InnerText)

                Case "SelectedReason"

                    SelectedReason = node.InnerText

            End Select
        Next
    End Sub

    Public Overrides Function MyElements() As String
        Dim sw As New StringBuilder
        Dim strWriter As New StringWriter(sw)
        Dim xmlt As XmlTextWriter = New XmlTextWriter(strWriter)

        xmlt.WriteElementString("ModifiedBy", CStr(ModifiedBy))
        xmlt.WriteElementString("TrialID", CStr(TrialID))
        xmlt.WriteElementString("TrialChangeTypeID", CStr(TrialChangeTypeID))
        ' CStr formats dates with the current culture, which matches what CDate expects only under
        ' the same regional settings. An unset date is written as Date.MinValue.
        xmlt.WriteElementString("TrialEnd", CStr(TrialEnd))
        xmlt.WriteElementString("Reason", Reason)
        xmlt.WriteElementString("OriginalTrialEnd", CStr(OriginalTrialEnd))
        xmlt.WriteElementString("SelectedReason", SelectedReason)
        xmlt.Close()
        strWriter.Close()
        Return sw.ToString
    End Function


    Public Overrides Sub Execute()
        System.Console.WriteLine("Execute Stop Trial")
        System.Console.WriteLine(TrialChangeTypeID)
        System.Console.WriteLine(TrialEnd)
        System.Console.WriteLine()
        ' Always succeeds, because no field is checked before the flag is set.
        ActionSuccess = True
        StatusMessage = "Stop Trial Executed."
    End Sub

#End Region

End Class
