''' <summary>
''' Holds one public procedure whose body is empty, so calling it does nothing.
''' </summary>
Module 更新履歴

    Public Sub UpdateHistory()

    End Sub

End Module
