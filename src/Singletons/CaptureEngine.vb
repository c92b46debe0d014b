Namespace Singletons
' Plain stand-in for the licence-plate recognition engine that CaptureCallbacks and
' PlateCaptureForm name: the engine and its camera are a device that can't be had here, so its
' types carry nothing.

Public NotInheritable Class CaptureEngine
End Class

Public NotInheritable Class PlateInfo
End Class

Public NotInheritable Class ConfigStore
End Class

Public NotInheritable Class ResultStore
End Class

End Namespace
