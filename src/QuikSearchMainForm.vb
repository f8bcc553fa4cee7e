' Wires empty handlers to the form's Load event and to AltaVistaBrowser's DocumentCompleted event,
' so neither event changes anything; Option Strict rejects implicit narrowing conversions and late
' binding.
Option Strict On
Option Explicit On

Public Class QuikSearchMainForm

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub AltaVistaBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles AltaVistaBrowser.DocumentCompleted

    End Sub

    Private Sub QuikSearchMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
