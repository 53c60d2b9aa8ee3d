''' <summary>
''' Every tab, browser and start page is set up in InitializeComponent.
''' </summary>
Public Class QuikSearchMainForm

    ''' <summary>
    ''' With no Handles clause, this runs only when attached to an event through AddHandler.
    ''' </summary>
    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Raised each time the AltaVistaBrowser control finishes loading a document, which can happen
    ''' once per frame.
    ''' </summary>
    Private Sub AltaVistaBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles AltaVistaBrowser.DocumentCompleted

    End Sub

    ''' <summary>
    ''' Raised once, before the form is first shown.
    ''' </summary>
    Private Sub QuikSearchMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub AboutVersion1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutVersion1.Click

    End Sub

    ''' <summary>
    ''' With no Handles clause, this needs AddHandler to receive LinkClicked.
    ''' </summary>
    Private Sub GarmeDorHomeLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
End Class
