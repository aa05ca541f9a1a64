''' <summary>
''' Drives MainForm through its controls: addresses sent with the Go menu item must join the address
''' box's items in order, and repeated Credits clicks must leave one visible credit window.
''' </summary>
Public Class MainFormTests
	<Fact>
	Public Sub GoAddsEachTypedAddressToTheHistoryList()
		Using form As New MainForm()
			form.Show()
			Dim address = form.Controls.OfType(Of ComboBox)().Single()
			Dim go = form.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = "Go")
			For Each typed In {"http://localhost/one", "http://localhost/two"}
				address.Text = typed
				go.PerformClick()
			Next
			Assert.Equal({"http://localhost/one", "http://localhost/two"}, address.Items.Cast(Of String)())
		End Using
	End Sub

	<Fact>
	Public Sub CreditsShowsOneCreditWindow()
		Using form As New MainForm()
			form.Show()
			Dim credits = form.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Credits")
			credits.PerformClick()
			Dim shown = Application.OpenForms.OfType(Of credit)().Single()
			Try
				Assert.True(shown.Visible)
				Assert.Contains(shown.Controls.OfType(Of Label)(), Function(l) l.Text = "IxsaTix v.1.2")
				credits.PerformClick()
				Assert.Same(shown, Application.OpenForms.OfType(Of credit)().Single())
			Finally
				' Closing in Finally keeps a failed assertion from leaving the credit window in
				' Application.OpenForms for later tests.
				shown.Close()
			End Try
		End Using
	End Sub
End Class
