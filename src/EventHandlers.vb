''' <summary>
''' Each delegate takes a sender and an args object. Paired Handler and DoneHandler delegates share
''' one args type.
''' </summary>
Friend Delegate Sub ArchiveEventHandler(ByVal sender As Object, ByVal e As ArchiveEventArgs)

Friend Delegate Sub FileEntryHandler(ByVal sender As Object, ByVal e As FileEntryEventArgs)

Friend Delegate Sub FileEntryDoneHandler(ByVal sender As Object, ByVal e As FileEntryEventArgs)

Friend Delegate Sub ItemHandler(ByVal sender As Object, ByVal e As ItemEventArgs)

Friend Delegate Sub ChunkHandler(ByVal sender As Object, ByVal e As ChunkEventArgs)

Friend Delegate Sub ChunkDoneHandler(ByVal sender As Object, ByVal e As ChunkEventArgs)

''' <summary>
''' The args types that the delegates above take. Nothing reads a member of them.
''' </summary>
Friend Class ArchiveEventArgs
    Inherits EventArgs
End Class

Friend Class FileEntryEventArgs
    Inherits EventArgs
End Class

Friend Class ItemEventArgs
    Inherits EventArgs
End Class

Friend Class ChunkEventArgs
    Inherits EventArgs
End Class
