' A placeholder for the fmax stand-in (another helper replaces this file): answers 404 to every /fmax request.
Imports System.Net

Public Module FmaxHost

    Public Sub Handle(context As HttpListenerContext)
        context.Response.StatusCode = 404
        context.Response.Close()
    End Sub

End Module
