''' <summary>
''' Checks that the Homepage application setting reads back its configured default value.
''' </summary>
Public Class SettingsTests
	<Fact>
	Public Sub HomepageSettingReadsItsDefault()
		Assert.Equal("http://www.google.com", My.Settings.Homepage)
	End Sub
End Class
