' Defines export status codes as hex values from 7 to 15, with no 13.
Namespace EvHo.Models
NotInheritable Class ExportConstants
    Enum ExportStatus
        Pending = &H7
        Queued = &H8
        Running = &H9
        Paused = &HA
        Cancelled = &HB
        Failed = &HC
        Completed = &HE
        Closed = &HF
    End Enum

End Class
End Namespace
