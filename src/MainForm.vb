''' <summary>
''' Wraps a WebBrowser control in a browser window. The Back, Forward, Home, Refresh and Stop
''' handlers pass straight to the control. Go navigates to the text in the combo box and adds that
''' text to the combo box's list. The window title follows each page because the document-completed
''' handler copies the page title once loading ends.
''' </summary>
Public Class MainForm
	Public Sub SourceToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
	End Sub
	Public Shared author As String = "Jane Roe (aka. Example123)"
	
	Private Sub Form_Resize()
		' Any error while sizing is ignored, and the next assignment still runs.
		On Error Resume Next
		webBrowser1.Width = Me.Width
		' The browser's height stays a fixed 1680 below the form's, so a form 2000 high gives a
		' browser 320 high.
		webBrowser1.Height = Me.Height - 1680
	End Sub
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
		
	End Sub
	Public Sub MenuStrip1ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs)
		
	End Sub
	
	
	Public Sub BackToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)

		webBrowser1.GoBack()
	End Sub
	Public Sub ForwardToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
		webBrowser1.GoForward()
	End Sub
	Public Sub HomeToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		webBrowser1.GoHome()
	End Sub
	Public Sub GoToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
		' Navigate returns before loading finishes, so the title read below still belongs to the
		' page already shown; WebBrowser1DocumentCompleted sets the new page's title.
		webBrowser1.Navigate(comboBox1.Text)
        Me.Text = webBrowser1.DocumentTitle
		' Items.Add does not check for existing entries, so entering the same address twice lists
		' it twice.
		comboBox1.Items.Add(comboBox1.Text)
        Me.Text = webBrowser1.DocumentTitle
	End Sub
	Public Sub RefreshToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		webBrowser1.Refresh()
	End Sub
	Public Sub StopToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		webBrowser1.Stop()
	End Sub
	Public Sub SettingsToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
	End Sub
	Public Sub WebBrowser1DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
		Me.Text = webBrowser1.DocumentTitle
	End Sub
	Public Sub InternetSettingsToolStripMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
		
	End Sub
	Public Sub Button1Click(ByVal sender As Object, ByVal e As EventArgs)
		' Calling Show on the class name uses Visual Basic's default instance, so clicks while it
		' is open show that same form.
		credit.Show()
	End Sub
	
End Class
