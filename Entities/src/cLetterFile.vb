''' <summary>
''' Holds one letter template: its content bytes, title, description, email body text, list and data
''' source strings, and letter type. Every settable property marks the object dirty when assigned.
''' Whether the letter is new comes only from the ID, and the ID is fixed at construction. The
''' shared GetMergedLetter fills **ColumnName** placeholders in a text from one DataRow.
''' </summary>
<Serializable()> _
Public Class cLetterFile

#Region " Constructors "

    Public Sub New(ByVal p_letterID As Integer, ByVal p_fileName As String, ByVal p_title As String, _
            ByVal p_description As String, ByVal p_listSource As String, ByVal p_listSourceType As String, _
            ByVal p_data() As Byte, ByVal p_dataSource As String, ByVal p_emailBodyText As String, _
            ByVal p_letterType As cLetterType)

        ' Assigning the fields directly, rather than through the properties, leaves m_isDirty
        ' False, so a freshly loaded letter starts clean.
        m_letterID = p_letterID
        m_filename = p_fileName
        m_title = p_title
        m_data = p_data
        m_description = p_description
        m_LetterType = p_letterType
        m_listSource = p_listSource
        m_listSourceType = p_listSourceType
        m_dataSource = p_dataSource
        m_emailBodyText = p_emailBodyText
    End Sub

    Public Sub New()
        ' To create a new letter
    End Sub

#End Region

#Region " Private Data Members "

	''' <summary>
	''' -1 is the unsaved marker that IsNew tests. The parameterless constructor keeps it, and the
	''' full constructor yields a new letter only when it is passed -1.
	''' </summary>
	Private m_letterID As Integer = -1
	Private m_filename As String
	Private m_title As String
	Private m_description As String
    Private m_emailBodyText As String
	''' <summary>
	''' Starts as an empty string rather than Nothing, so DataSource is never Nothing until
	''' something assigns it.
	''' </summary>
	Private m_dataSource As String = String.Empty
	Private m_listSource As String
	Private m_listSourceType As String
    Private m_data() As Byte
    Private m_LetterType As cLetterType
    Private m_isDirty As Boolean
    Private m_isNew As Boolean

#End Region

#Region " Properties "

    Public ReadOnly Property IsNew() As Boolean
        Get
            Return m_letterID = -1
        End Get
    End Property

    Public ReadOnly Property IsDirty() As Boolean
        Get
            Return m_isDirty
        End Get
    End Property

    Public ReadOnly Property LetterID() As Integer
        Get
            Return m_letterID
        End Get
    End Property

    Public Property EmailBodyText() As String
        Get
            Return m_emailBodyText
        End Get
        Set(ByVal Value As String)
            m_emailBodyText = Value
            ' The flag is set on every assignment, even when the value is unchanged, and nothing
            ' in this class clears it.
            m_isDirty = True
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return m_filename
        End Get
        Set(ByVal Value As String)
            m_filename = Value
            m_isDirty = True
        End Set
    End Property

    ''' <summary>
    ''' ListSource and ListSourceType have no setters, so only the full constructor can give them
    ''' values.
    ''' </summary>
    Public ReadOnly Property ListSource() As String
        Get
            Return m_listSource
        End Get
    End Property

    Public ReadOnly Property ListSourceType() As String
        Get
            Return m_listSourceType
        End Get
    End Property


    Public Property Title() As String
        Get
            Return m_title
        End Get
        Set(ByVal Value As String)
            m_title = Value
            m_isDirty = True
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_description
        End Get
        Set(ByVal Value As String)
            m_description = Value
            m_isDirty = True
        End Set
    End Property

    Public Property Data() As Byte()
        Get
            Return m_data
        End Get
        Set(ByVal Value As Byte())
            m_data = Value
            m_isDirty = True
        End Set
    End Property

    Public Property DataSource() As String
        Get
            Return m_dataSource
        End Get
        Set(ByVal Value As String)
            m_dataSource = Value
            m_isDirty = True
        End Set
    End Property

    Public Property LetterType() As cLetterType
        Get
            Return m_LetterType
        End Get
        Set(ByVal Value As cLetterType)
            m_LetterType = Value
            m_isDirty = True
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Each column of the row's table is handled once, in column order. Placeholders with no
    ''' matching column stay in the text unchanged.
    ''' </summary>
    Public Shared Function GetMergedLetter(ByVal p_originalText As String, ByVal row As DataRow) As String
        Dim newText As String = String.Empty
        newText = p_originalText
        For Each column As DataColumn In row.Table.Columns
            ' For column "FirstName" the token is "**FirstName**". String.Replace matches it
            ' ordinally and is case-sensitive.
            Dim toFind As String = String.Format("**{0}**", column.ColumnName)
            ' A null cell becomes an empty string, so its placeholder is removed. Otherwise the
            ' value is converted with CStr. For example, "Dear **FirstName**," with "Ann" becomes
            ' "Dear Ann,".
            Dim toInsert As String = If(row.IsNull(column), String.Empty, CStr(row.Item(column.ColumnName)))
            ' Replacements accumulate, so inserted text containing a later column's token is
            ' itself replaced by that later column.
            newText = newText.Replace(toFind, toInsert)
        Next
        Return newText
    End Function

End Class
