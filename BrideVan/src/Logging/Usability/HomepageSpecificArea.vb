' Enum with one homepage event, ViewedViewsVideo, implicitly valued 0.
Namespace Logging.Usability
Public Enum HomepageSpecificArea
    ViewedViewsVideo
End Enum
End Namespace
