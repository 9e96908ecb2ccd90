' Holds the fields of a trial-extension order step and fills them from an XML node in Init.
' MyElements writes them back as sibling XML elements, and Execute prints some of them and reports
' success. The same seven element names are used for reading and writing. Init matches them by
' name rather than position, so the different order in MyElements still reads back correctly. The
' setters store values unchanged.
Imports System.Xml

' ******************************************************************************************************
'     Amendments
'
'     Date Amended:   25 / 1 / 2013
'     Changes:        Class Added
' ******************************************************************************************************
<Serializable()>
Public Class cExtendTrialAction
    Inherits cOrderActionBase

    Public Const oaExtendTrial As String = "ExtendTrial"

    Dim m_TrialID As Integer
    Dim m_ChangeTypeID As Integer
    Dim m_ModBy As Integer
    Dim m_NewEndDate As DateTime
    Dim m_Reason As String
    Dim m_BillEndDate As DateTime
    Dim m_OriginalEndDate As DateTime

    Property TrialID() As Integer
        Get
            Return m_TrialID
        End Get
        Set(value As Integer)
            m_TrialID = value
        End Set
    End Property

    Property ChangeTypeID() As Integer
        Get
            Return m_ChangeTypeID
        End Get
        Set(value As Integer)
            m_ChangeTypeID = value
        End Set
    End Property

    Property ModBy() As Integer
        Get
            Return m_ModBy
        End Get
        Set(value As Integer)
            m_ModBy = value
        End Set
    End Property


    Property NewEndDate() As DateTime
        Get
            Return m_NewEndDate
        End Get
        Set(value As DateTime)
            m_NewEndDate = value
        End Set
    End Property

    Property Reason() As String
        Get
            Return m_Reason
        End Get
        Set(value As String)
            m_Reason = value
        End Set
    End Property

    Property BillEndDate() As DateTime
        Get
            Return m_BillEndDate
        End Get
        Set(value As DateTime)
            m_BillEndDate = value
        End Set
    End Property

    Property OriginalEndDate() As DateTime
        Get
            Return m_OriginalEndDate
        End Get
        Set(value As DateTime)
            m_OriginalEndDate = value
        End Set
    End Property

    Public Overrides ReadOnly Property Type() As String
        Get
            Return oaExtendTrial
        End Get
    End Property

    ''' <summary>
    ''' UpperValue holds the child name unchanged, so element names must match in case; other names
    ''' and text nodes are skipped. The stepOrder attribute must be present, or .Value on the
    ''' Nothing lookup result throws. A repeated element overwrites the earlier one.
    ''' </summary>
    Public Overrides Sub Init(ByRef myNode As System.Xml.XmlNode)
        Dim UpperValue As String

        StepOrder = myNode.Attributes("stepOrder").Value
        For Each node As XmlNode In myNode
            UpperValue = node.Name
            Select Case UpperValue
                Case "TrialID"
                    ' TrialID, ChangeTypeID and ModBy need numeric text, and the three date
                    ' elements need text VB can convert to a date. A failure throws and leaves the
                    ' fields read so far set.
                    TrialID = node.InnerText
                Case "ChangeTypeID"
                    ChangeTypeID = node.InnerText
                Case "ModBy"
                    ModBy = node.InnerText
                Case "NewEndDate"
                    NewEndDate = node.InnerText
                Case "BillEndDate"
                    BillEndDate = node.InnerText
                Case "OriginalEndDate"
                    OriginalEndDate = node.InnerText
                Case "Reason"
                    Reason = node.InnerText
            End Select
        Next

    End Sub

    Public Overrides Function MyElements() As String
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Dim sw As IO.StringWriter = New IO.StringWriter(sb)
        Dim xtw As New XmlTextWriter(sw)
        xtw.WriteElementString("TrialID", TrialID)
        xtw.WriteElementString("ChangeTypeID", ChangeTypeID)
        xtw.WriteElementString("ModBy", ModBy)
        ' Reason is written before the dates, unlike Init's order; this is harmless because Init
        ' dispatches on element name. A Reason of Nothing becomes an empty element and returns as
        ' an empty string.
        xtw.WriteElementString("Reason", Reason)
        xtw.WriteElementString("NewEndDate", NewEndDate)
        xtw.WriteElementString("BillEndDate", BillEndDate)
        xtw.WriteElementString("OriginalEndDate", OriginalEndDate)
        ' Closing the XML writer first flushes its output into sb before ToString reads it.
        xtw.Close()
        sw.Close()
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Prints TrialID, ChangeTypeID, ModBy and NewEndDate, then marks the step succeeded with a
    ''' fixed message; nothing here sets ActionSuccess to False.
    ''' </summary>
    Public Overrides Sub Execute()
        'Do whatever needs to be done here
        ' But for now
        Console.WriteLine("Execute Extend")
        Console.WriteLine(TrialID)
        Console.WriteLine(ChangeTypeID)
        Console.WriteLine(ModBy)
        Console.WriteLine(NewEndDate)
        Console.WriteLine()

        Me.ActionSuccess = True
        Me.StatusMessage = "Extend Trial Executed."

    End Sub

End Class
