Imports LORVAVEX.MINETRA.CoreFoundation.eBook.BusinessLayer.InternalBooks

' The start: xEBD490010 on the stored dashboard whose Id is the first argument.
Public Module Program
    Public Function OpenEditor(id As Long) As xEBD490010
        Return New xEBD490010 With {.DashboardInfo = New CLS_DashboardBAL().GetEntityObject(id)}
    End Function

    Public Sub Main(args As String())
        Application.Run(OpenEditor(CLng(args(0))))
    End Sub
End Module
