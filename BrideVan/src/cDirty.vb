Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()> _
Public MustInherit Class cDirty
    ''' <summary>
    ''' The snapshot is kept out of serialization so it does not feed into the bytes it is compared
    ''' with. Otherwise every comparison after SetOriginalState would differ.
    ''' </summary>
    <NonSerialized()> Private m_OriginalState As Byte()

    ''' <summary>
    ''' Constructor will attempt to serialize 'me' - if it fails, this class (and inheritors) are not serializable.
    ''' </summary>
    Public Sub New()
        ' This is a test serialization at construction. Any failure is replaced by one fixed
        ' message, and the original exception is discarded.
        Try
            If cSerializer.PerformSerialization(Me) Is Nothing Then
                Throw New Exception
            End If
        Catch ex As Exception
            Throw New Exception("Any inheritors of this class must be serializable.")
        End Try

    End Sub
    ''' <summary>
    ''' Call this sub to mark the state of the object in memory.  At any time, the dirty bit will be set to true or false.
    ''' </summary>
    Public Sub SetOriginalState()
        ' Call this before IsDirty. Until then m_OriginalState is Nothing and Compare throws on
        ' its Length.
        m_OriginalState = cSerializer.PerformSerialization(Me)
    End Sub

    Public ReadOnly Property IsDirty() As Boolean
        Get
            Return Compare()
        End Get
    End Property

    ''' <summary>
    ''' Every call serializes the whole object again. A length difference alone means dirty;
    ''' otherwise bytes are compared up to the first mismatch.
    ''' </summary>
    Private Function Compare() As Boolean
        Dim bte() As Byte
        Dim fDirty As Boolean = False
        bte = cSerializer.PerformSerialization(Me)

        If bte.Length = m_OriginalState.Length Then
            Dim iCount As Integer
            For iCount = 0 To bte.Length - 1
                If bte(iCount) <> m_OriginalState(iCount) Then
                    fDirty = True
                    Exit For
                End If
            Next
        Else
            fDirty = True
        End If

        Return fDirty


    End Function




End Class
