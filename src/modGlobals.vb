''' <summary>
''' Program-wide values. This is the unlicensed (freeware) edition: Licensed is never True, so the
''' features kept for the licensed edition stay off.
''' </summary>
Module modGlobals
    Public ReadOnly Licensed As Boolean = False
End Module
