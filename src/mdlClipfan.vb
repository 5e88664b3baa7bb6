Module mdlClipfan
    ''' <summary>
    ''' Starts as Nothing, so code reading it before any assignment must allow for that.
    ''' </summary>
    Public SelectHistory As String
End Module
