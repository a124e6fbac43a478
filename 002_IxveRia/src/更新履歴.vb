''' <summary>
''' Holds Memorandum, an empty routine that does nothing when called.
''' </summary>
Module 更新履歴

    Public Sub Memorandum()                                                                               ' 更新履歴
    End Sub
End Module
