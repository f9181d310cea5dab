''' <summary>
''' Event handler signatures for archive directory, scan, progress and scan-failure notifications;
''' all follow the sender plus event-arguments pattern, with some pairs sharing one argument type.
''' </summary>
Friend Delegate Sub ArchiveEventHandler(ByVal sender As Object, ByVal e As DirectoryEventArgs)

Friend Delegate Sub FileEntryHandler(ByVal sender As Object, ByVal e As ScanEventArgs)

Friend Delegate Sub FileEntryDoneHandler(ByVal sender As Object, ByVal e As ScanEventArgs)

Friend Delegate Sub ItemHandler(ByVal sender As Object, ByVal e As ProgressEventArgs)

Friend Delegate Sub ChunkHandler(ByVal sender As Object, ByVal e As ScanFailureEventArgs)

Friend Delegate Sub ChunkDoneHandler(ByVal sender As Object, ByVal e As ScanFailureEventArgs)

