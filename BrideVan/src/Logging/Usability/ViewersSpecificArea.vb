' Enum with a single viewer event, DividendViewerOpened, implicitly valued 0.
Namespace Logging.Usability
Public Enum ViewersSpecificArea
    DividendViewerOpened
End Enum
End Namespace
