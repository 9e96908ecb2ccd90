''' <summary>
''' Identifies each viewer layout and its printing form by number, and a PelriRel.Display attribute
''' on each member carries its label text. Only Stocks is numbered explicitly, at 1, and every later
''' member takes the previous value plus one. So the printing forms run from Stocks_Print at 10 to
''' Portfolio_Print at 17, and FinderResultsActualOptions ends at 26. Inserting or reordering a
''' member would renumber everything after it.
''' </summary>
Public Enum LayoutType
    'Warning, these numercal values matter. Dont change them.
    <PelriRel.Display("Stock Viewer")> Stocks = 1
    <PelriRel.Display("Industry Viewer")> Industries
    <PelriRel.Display("Sector Viewer")> Sectors
    <PelriRel.Display("Stock History Viewer")> StockHistory
    <PelriRel.Display("Industry History Viewer")> IndustryHistory
    <PelriRel.Display("Sector History Viewer")> SectorHistory
    <PelriRel.Display("Unisearch Stock Viewer")> FinderResultsStocks
    <PelriRel.Display("Portfolio Viewer")> Portfolio
    <PelriRel.Display("Buy From Search Viewer")> BuyFromSearch
    <PelriRel.Display("Stock Viewer Printing")> Stocks_Print
    <PelriRel.Display("Industry Viewer Printing")> Industries_Print
    <PelriRel.Display("Sector Viewer Printing")> Sectrors_Print
    <PelriRel.Display("Stock History Viewer Printing")> StockHistory_Print
    <PelriRel.Display("Industry History Viewer Printing")> IndustryHistory_Print
    <PelriRel.Display("Sector History Viewer Printing")> SectorHistory_Print
    <PelriRel.Display("Unisearch Stock Viewer Printing")> FinderResults_Print
    <PelriRel.Display("Portfolio Viewer Printing")> Portfolio_Print
    ''' <summary>
    ''' The three QuickTest layouts take 18 to 20, right after Portfolio_Print at 17.
    ''' </summary>
    <PelriRel.Display("Stock QuickTest Viewer")> StockQuickTest
    <PelriRel.Display("Industry QuickTest Viewer")> IndustryQuickTest
    <PelriRel.Display("Sector QuickTest Viewer")> SectorQuickTest
    <PelriRel.Display("Watchlist Viewer")> StockWatchlist
    <PelriRel.Display("HomePage Gadget Viewer")> MiniViewer
    <PelriRel.Display("Unisearch Industry Viewer")> FinderResultsIndustries
    <PelriRel.Display("Unisearch Sector Viewer")> FinderResultsSectors
    <PelriRel.Display("Unisearch Options Viewer")> FinderResultsOptions
    <PelriRel.Display("Unisearch Options Viewer")> FinderResultsActualOptions
End Enum
