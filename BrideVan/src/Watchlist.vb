' Watchlist is a subscription item that owns a list of cStock objects, plus its history id, user,
' TimeID and display details. FillStocks, called by the full constructors, attaches the list.
' AddStock, RemoveStock and their batch forms edit that list in place, and every successful edit
' recomputes FirstTimeId as the smallest stock FirstTimeId. Equality defers to
' TypeAndValuesAreEqual, and hashing uses the history id.
Imports System.Collections.ObjectModel

<Serializable()>
Partial Public Class Watchlist
    Inherits SubscriptionItemBase

#Region " Member Variables "
    Private _watchlistHistoryId As Integer
    ''' <summary>
    ''' This stays Nothing after the two-argument constructor until FillStocks runs. IsEmpty, Stocks
    ''' and the add and remove methods all use it, so FillStocks must be called first.
    ''' </summary>
    Private _stocks As IList(Of cStock) 'This must reference the original collection never set to a different object.
    'Holds the market time
    Private _timeId As Integer
    ''' <summary>
    ''' Reads 1 for an empty list; otherwise UpdateFirstTimeId keeps it at the smallest stock
    ''' FirstTimeId.
    ''' </summary>
    Private _firstTimeId As Integer = 1
#End Region

#Region " Subscription Properties "
    Public Overrides ReadOnly Property ItemType As ItemTypes
        Get
            Return ItemTypes.Watchlist
        End Get
    End Property
#End Region

#Region " Properties "

    Public ReadOnly Property TimeId() As Integer
        Get
            Return Me._timeId
        End Get
    End Property

    Public Property UserId As Integer

    Public Property Comments As String

    Public Property StockCount As Integer

    Public Property IsReadOnly As Boolean

    Public Property ImageUrl As String

    Public Property DisplayOrder As Byte?

    Public Property Tags As IEnumerable(Of String)

    Public Property MarketingDescription As String

    Public ReadOnly Property IsEmpty As Boolean
        Get
            Return _stocks.Count = 0
        End Get
    End Property

    Public ReadOnly Property FirstTimeId As Integer
        Get
            Return _firstTimeId
        End Get
    End Property

    Public ReadOnly Property WatchlistHistoryId() As Integer
        Get
            Return _watchlistHistoryId
        End Get
    End Property

    ''' <summary>
    ''' Wraps the live list on each call without copying it, so later edits show through any wrapper
    ''' already handed out.
    ''' </summary>
    Public ReadOnly Property Stocks As ReadOnlyCollection(Of cStock)
        Get
            Return New ReadOnlyCollection(Of cStock)(_stocks)
        End Get
    End Property

#End Region

#Region " Constructors "

    Public Sub New(watchlistId As Integer, watchlistName As String)
        MyBase.New(watchlistId, watchlistName)
    End Sub

    Public Sub New(watchlistId As Integer, watchlistName As String, watchlistHistoryId As Integer, userId As Integer, timeId As Integer)
        Me.New(watchlistId,
               watchlistName,
               watchlistHistoryId,
               userId,
               timeId,
               New List(Of cStock))
    End Sub

    Public Sub New(watchlistId As Integer, watchlistName As String, watchlistHistoryId As Integer, userId As Integer, timeid As Integer, stocks As IList(Of cStock))
        Me.New(watchlistId, watchlistName)

        Me._watchlistHistoryId = watchlistHistoryId
        Me._timeId = timeid
        Me._UserId = userId

        ' A userId of 0 makes the watchlist read-only; other ids leave IsReadOnly at False unless
        ' it is set later.
        If Me._UserId = 0 Then
            Me.IsReadOnly = True
        End If

        FillStocks(stocks)
    End Sub

#End Region

    Public Property GroupId As Integer
#Region " Public Methods "

    ''' <summary>
    ''' Keeps the caller's list itself, so edits made here change that list too, and passing Nothing
    ''' fails at Count. AddStock and RemoveStock leave StockCount unchanged.
    ''' </summary>
    Public Sub FillStocks(stocks As IList(Of cStock))
        _stocks = stocks
        Me.StockCount = _stocks.Count
        UpdateFirstTimeId()
    End Sub

    ''' <summary>
    ''' Returns True if at least one stock was added; Nothing and duplicate stocks are skipped.
    ''' </summary>
    Public Function AddStocks(stocks As IEnumerable(Of cStock)) As Boolean
        Dim added As Boolean = False
        For Each stock As cStock In stocks
            If AddStock(stock) Then
                added = True
                UpdateFirstTimeId()
            End If
        Next

        Return added
    End Function

    Public Function AddStock(stock As cStock) As Boolean
        ' Duplicates are judged by the list's Contains, and so by cStock equality; a Nothing stock
        ' returns False and leaves the list untouched.
        If stock IsNot Nothing AndAlso Not _stocks.Contains(stock) Then
            _stocks.Add(stock)
            UpdateFirstTimeId()
            Return True
        End If
        Return False
    End Function

    Public Function RemoveItems(items As IEnumerable(Of iItem)) As Boolean
        Dim removed As Boolean = False
        For Each item As iItem In items
            If Me.RemoveItem(item) Then
                removed = True
            End If
        Next

        Return removed
    End Function

    Public Function RemoveItem(item As iItem) As Boolean
        Dim stock = TryCast(item, cStock)
        ' Any iItem that is not a cStock, or Nothing, cannot be removed and gives False.
        If stock Is Nothing Then
            Return False
        End If

        Return Me.RemoveStock(stock)
    End Function

    Public Function RemoveStock(stock As cStock) As Boolean
        ' Checking first lets the result report whether anything was removed, and skips the
        ' FirstTimeId rescan when nothing was.
        If _stocks.Contains(stock) Then
            _stocks.Remove(stock)
            UpdateFirstTimeId()
            Return True
        End If

        Return False
    End Function

#End Region

#Region "Equals and GetHashCode"

    Public Overrides Function Equals(obj As Object) As Boolean
        Dim other = TryCast(obj, Watchlist)
        If other Is Nothing Then
            Return False
        End If

        Return TypeAndValuesAreEqual(Me, other)
    End Function

    Public Shared Operator =(x As Watchlist, y As Watchlist) As Boolean
        ' The same reference, including both being Nothing, gives True; exactly one Nothing gives
        ' False.
        If x Is y Then
            Return True
        End If

        If x Is Nothing OrElse y Is Nothing Then
            Return False
        End If

        Return TypeAndValuesAreEqual(x, y)
    End Operator

    Public Shared Operator <>(x As Watchlist, y As Watchlist) As Boolean
        Return Not x = y
    End Operator

    ''' <summary>
    ''' Hashes on the history id alone, so watchlists that share it fall into one bucket.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Return Me._watchlistHistoryId
    End Function

#End Region

    ''' <summary>
    ''' Example: stocks with FirstTimeId 40, 25 and 60 start the minimum at 40 and end at 25; an
    ''' empty list resets it to 1.
    ''' </summary>
    Private Sub UpdateFirstTimeId()
        If _stocks.Count = 0 Then
            _firstTimeId = 1
        Else
            _firstTimeId = _stocks(0).FirstTimeId

            For Each stock As cStock In _stocks
                If stock.FirstTimeId < _firstTimeId Then
                    _firstTimeId = stock.FirstTimeId
                End If
            Next

        End If
    End Sub

End Class
