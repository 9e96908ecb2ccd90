''' <summary>
''' Wraps a stock for search ranking. Symbol returns the searchable symbol given at construction,
''' which may differ from the stock's own symbol.
''' </summary>
Public Class StockResult

#Region "Properties"

    Public ReadOnly Property StockId() As Integer
        Get
            Return _stock.Stock_ID
        End Get
    End Property

    Public ReadOnly Property MarketCap() As Long
        Get
            Return _stock.MarketCap
        End Get
    End Property

    Public ReadOnly Property Symbol() As String
        Get
            Return _searchableSymbol
        End Get
    End Property

    Public ReadOnly Property CompanyName() As String
        Get
            Return _stock.CompanyName
        End Get
    End Property

#End Region

#Region "Constructors"

    Public Sub New(ByVal stock As cStock)
        Me.New(stock, stock.Symbol)
    End Sub

    Public Sub New(ByVal stock As cStock, ByVal searchableSymbol As String)

        _stock = stock
        _searchableSymbol = searchableSymbol

    End Sub

#End Region

#Region "Methods"

    Public Function ToStock() As cStock

        Return _stock

    End Function

    Public Function GetMatchScore(ByVal searchString As String) As Integer

        ' Matching is case-insensitive. The symbol and company name are trimmed but the search
        ' string is not, and strLength counts its untrimmed length.
        Dim sSymbol As String = _searchableSymbol.ToLower.Trim
        Dim sCompanyName As String = _stock.CompanyName.ToLower.Trim
        Dim score As Integer = 0
        Dim lowerSearchString As String = searchString.ToLower()
        Dim strLength As Integer = searchString.Length

        ' A single character matches only as a prefix of the symbol or company name; contains-only
        ' matches score 0.
        If strLength = 1 AndAlso Not sSymbol.StartsWith(lowerSearchString) AndAlso Not sCompanyName.StartsWith(lowerSearchString) Then Return 0

        If sSymbol = lowerSearchString Then

            ' If the ordinal comparison is equal, as in, the symbol is exactly
            ' the same as the search string, then we want to put that at the 
            ' top of the list without question.  To do this, we want to give
            ' it the highest score.  Multiply by weighting of string length
            ' to ensure that the exact match is at the top of the list.
            score = score + (20 * strLength)

        ElseIf sSymbol.StartsWith(lowerSearchString) Then

            ' If the string starts with the string that the user is typing,
            ' then we want to bump it up in precedence, since the user
            ' is looking for that particular symbol.  We want the next
            ' highest score after a full exact match in value.
            ' Multiply by weighting of string length
            ' to ensure that the exact match is at the top of the list.
            score = score + (9 * strLength)

        End If

        ' We get points based off of whether the input matches how the
        ' company name starts.  This allows the user to control
        ' how they order their searches.  If the user is typing a very
        ' long company name with many spaces, for example, and their
        ' search string starts with that, then we want to
        ' credit the user with finding the result that way.
        If sCompanyName.StartsWith(lowerSearchString) Then
            ' This gets us points ahead of all non-company name
            ' starts with results, but behind all symbol starts
            ' with results.
            score += 5 * strLength
        ElseIf sCompanyName.Contains(lowerSearchString) Then
            ' The user gets just a minor number of points if the search
            ' string is just in the company name somewhere, but not at
            ' the start of the company name.
            score += 2 * strLength
        End If

        ' Scores scale with search length. For a two-character search, an exact symbol scores 40
        ' and a symbol prefix 18, plus 10 for a company-name prefix or 4 for a company-name match
        ' elsewhere. An exact symbol, at 20 per character, always outranks any other result, which
        ' reaches at most 9 + 5 = 14 per character.
        Return score

    End Function

#End Region

#Region "Member Variables"

    Private ReadOnly _searchableSymbol As String
    Private ReadOnly _stock As cStock

#End Region

End Class
