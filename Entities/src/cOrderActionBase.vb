' Base for order actions. Subclasses supply Type, Init, MyElements and Execute. This class turns
' them into XML: BuildXML wraps a subclass's MyElements in an action element, and AddSubAction
' emits nested subAction elements numbered from a shared counter. After Execute, the protected
' ActionSuccess and StatusMessage feed GetMessage and GetMessageXML. The remaining helpers use
' reflection over public properties to copy state and to find sub-actions or billing items held in
' properties.
Imports System.Reflection

<Serializable()> _
Public MustInherit Class cOrderActionBase
    Implements iOrderAction

#Region " Protected Data "

    Private m_stepID As Integer
    ''' <summary>
    ''' Composite format strings: {0} is the type, {1} the step order or status, and {2} the inner
    ''' XML or text.
    ''' </summary>
    Protected m_baseActionXML As String = "<action type='{0}' stepOrder='{1}'>{2}</action>"
    Protected m_baseSubActionXML As String = "<subAction type='{0}' stepOrder='{1}'>{2}</subAction>"
    Protected m_baseMessageXML As String = "<message type='{0}' status='{1}'>{2}</message>"
    Private m_actionSuccess As Boolean = False
    Private m_statusMessage As String
    Private m_hasBilling As Boolean = False

#End Region

#Region " Abstract Functions "

    Public MustOverride ReadOnly Property Type() As String Implements iOrderAction.Type
    Public MustOverride Sub Init(ByRef MyNode As System.Xml.XmlNode) Implements iOrderAction.Init
    Public MustOverride Function MyElements() As String
    Public MustOverride Sub Execute() Implements iOrderAction.Execute

#End Region

#Region " Properties "
    Protected Property ActionSuccess() As Boolean
        Get
            Return m_actionSuccess
        End Get
        Set(ByVal Value As Boolean)
            m_actionSuccess = Value
        End Set
    End Property

    Protected Property StatusMessage() As String
        Get
            Return m_statusMessage
        End Get
        Set(ByVal Value As String)
            m_statusMessage = Value
        End Set
    End Property

    Public Property HasBilling() As Boolean Implements iOrderAction.HasBilling
        Get
            Return m_hasBilling
        End Get
        Set(ByVal Value As Boolean)
            m_hasBilling = Value
        End Set
    End Property

    Public Property StepOrder() As Integer Implements iOrderAction.StepOrder
        Get
            Return m_stepID
        End Get
        Set(ByVal Value As Integer)
            m_stepID = Value
        End Set
    End Property


#End Region

#Region " Public Methods "

    Public Function BuildXML() As String Implements iOrderAction.BuildXML

        ' For example, Type "Email", StepOrder 3 and MyElements "<to/>" give "<action type='Email'
        ' stepOrder='3'><to/></action>".
        Dim x As String = String.Format(m_baseActionXML, Type, StepOrder, MyElements())
        Return x

    End Function

    Public Function GetMessage() As String Implements iOrderAction.GetMessage

        Return m_statusMessage

    End Function

    Public Function GetMessageXML() As String Implements iOrderAction.GetMessageXML
        ' <message type='lkjlkj' status='Pass' | 'Fail' >statusText</message>

        Dim result As String

        ' Pass/Fail reflects ActionSuccess, which stays False unless a subclass sets it.
        If ActionSucceeded() Then
            result = "Pass"
        Else
            result = "Fail"
        End If

        Return String.Format(m_baseMessageXML, Type, result, StatusMessage)

    End Function
    
    Public Function ActionSucceeded() As Boolean Implements iOrderAction.ActionSucceeded

        Return m_actionSuccess

    End Function

    ''' <summary>
    ''' Subclasses with billing override this. The base version yields no billing action.
    ''' </summary>
    Public Overridable Function GetBillingAction() As cBillingAction Implements iOrderAction.GetBillingAction

        Return Nothing

    End Function

#End Region

#Region " Functions that Subclasses Can use "

    Protected Sub Copy(ByVal source As Object, ByVal target As Object)

        Dim target_type As Type = target.GetType()
        Dim source_type As Type = source.GetType()

        ' Only public properties are enumerated, so the protected ActionSuccess and StatusMessage
        ' are never copied. Type is read-only and is never written.
        For Each nfo As PropertyInfo In source_type.GetProperties()
            Dim tnfo As PropertyInfo = target.GetType().GetProperty(nfo.Name)

            ' Unlike Cloner.Copy, property types are not compared here. Only
            ' TargetInvocationException is caught, so any other exception from SetValue reaches
            ' the caller.
            If (Not (tnfo Is Nothing)) AndAlso (tnfo.CanWrite AndAlso nfo.CanRead) Then
                Try
                    tnfo.SetValue(target, nfo.GetValue(source, Nothing), Nothing)
                Catch e As System.Reflection.TargetInvocationException
                    Debug.WriteLine(e)
                End Try
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies this action's public state, such as StepOrder and HasBilling, into another object by
    ''' matching property names.
    ''' </summary>
    Public Sub CopyTo(ByVal target As Object)

        Me.Copy(Me, target)

    End Sub

    Public Sub CopyFrom(ByVal source As Object)

        Me.Copy(source, Me)

    End Sub

    Protected Sub AddSubAction(ByVal action As cOrderActionBase, ByVal sb As Text.StringBuilder, ByRef stepOrder As Integer)

        If action IsNot Nothing Then
            ' The counter is incremented before use and passed ByRef, so the caller's value
            ' advances. For example, 2 followed by two non-null actions numbers them 3 and 4 and
            ' leaves 4. A Nothing action consumes no number.
            stepOrder += 1
            sb.AppendLine(String.Format(m_baseSubActionXML, action.Type, stepOrder, action.MyElements()))
        End If
    End Sub

    Public Function GetSubActionType(ByVal p_Type As Type) As cOrderActionBase

        Dim property_ As PropertyInfo
        For Each property_ In Me.GetType().GetProperties()
            ' Matching is on the value's exact runtime type, so a subclass instance does not match
            ' its base type. The first match in property order is returned, and Nothing is
            ' returned when none matches.
            If property_.GetValue(Me, Nothing) IsNot Nothing AndAlso property_.GetValue(Me, Nothing).GetType.Equals(p_Type) Then
                Return property_.GetValue(Me, Nothing)
            End If
        Next
        Return Nothing

    End Function

    Public Function GetAllSubActionOfType(ByVal p_Type As Type) As List(Of cOrderActionBase)

        Dim p As New List(Of cOrderActionBase)
        Dim property_ As PropertyInfo
        For Each property_ In Me.GetType().GetProperties()
            ' Same exact-type test as GetSubActionType, but every matching property value is
            ' collected. The result is an empty list when none match.
            If property_.GetValue(Me, Nothing) IsNot Nothing AndAlso property_.GetValue(Me, Nothing).GetType.Equals(p_Type) Then
                p.Add(property_.GetValue(Me, Nothing))
            End If
        Next
        Return p

    End Function

    Public Function GetAllBillingItems() As ArrayList

        Dim AllItems As New ArrayList
        Dim property_ As PropertyInfo
        For Each property_ In Me.GetType().GetProperties()
            ' Only a property named exactly "BillingItems" contributes, and its contents are added
            ' one by one. Without such a property the list stays empty.
            If property_.Name = "BillingItems" Then
                AllItems.AddRange(property_.GetValue(Me, Nothing))
            End If
        Next
        Return AllItems

    End Function

#End Region

End Class
