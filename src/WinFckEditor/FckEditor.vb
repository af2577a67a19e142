' Hosts a browser control that loads editor.html from the application directory and exchanges HTML
' with that page through its script functions GetXHTML and SetHTML. The page loads when the
' control's Load event fires, so reading or setting content before the document exists returns an
' empty string or does nothing.
Imports System.Windows.Forms.HtmlDocument
Imports System.IO

Namespace WinFckEditor
Public Class FckEditor

    Public Property HtmlContent() As String
        Get
            Dim Result As String = ""
            If Not WebBrowser2.Document Is Nothing Then
                Dim x = WebBrowser2.Document.InvokeScript("GetXHTML")
                ' TryCast gives Nothing when the script returns a non-string, so the getter can
                ' return Nothing.
                Result = TryCast(x, String)
            End If
            Return Result
        End Get
        Set(ByVal value As String)
            If Not WebBrowser2.Document Is Nothing Then
                ' The new HTML goes to the script as the only element of the argument array.
                WebBrowser2.Document.InvokeScript("SetHTML", New Object() {value})
            End If
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        WebBrowser2.ScrollBarsEnabled = False ' no scrollbars
        WebBrowser2.ScriptErrorsSuppressed = False

    End Sub

    Public Sub InitalizeEditor()

    End Sub

    Private Sub FckEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check looks for the editor script library, not for editor.html itself.
        If File.Exists(AppDomain.CurrentDomain.BaseDirectory & "fckeditor/fckeditor.js") = True Then
            Dim uri As New Uri("file://" & AppDomain.CurrentDomain.BaseDirectory & "editor.html")
            WebBrowser2.Url = (uri)
        Else
            ' The exception is raised from the Load handler, so no navigation happens.
            Throw New Exception("FCKeditor not found.  You must install FCKeditor into the application directory: " & AppDomain.CurrentDomain.BaseDirectory)
        End If
    End Sub
End Class
End Namespace
