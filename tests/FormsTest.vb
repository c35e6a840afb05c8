Imports System.Reflection

'Starts each test from the default settings and closes the forms it left open.
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected Sub New()
        Dim s As New My.MySettings
        For Each p As Configuration.SettingsProperty In s.Properties
            s(p.Name) = p.DefaultValue
        Next
        s.Save()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    'Calls a control's protected On... method, as a click on it would.
    Protected Shared Sub Raise(c As Object, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    'Plays Mono's WebBrowser, which has no engine, landing on a page.
    Protected Shared Sub Land(f As Form3, page As String)
        Dim u As New Uri(page)
        GetType(WebBrowser).GetField("url", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f.WebBrowser1, page)
        Raise(f.WebBrowser1, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(u))
    End Sub
End Class
