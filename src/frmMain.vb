''' <summary>
''' Launches the game executable with a chosen language and then closes the launcher. Each language
''' button passes a lowercase language name to StartLanguage, which picks the executable from the
''' DX9 option and adds an offline flag from the checkbox. The handler then ends the whole
''' application, whether or not the launch succeeded. Any error box is modal, so the user dismisses
''' it before the launcher exits. A toggle button shows or hides a panel of further subtitle
''' languages.
''' </summary>
Public Class frmMain
	''' <summary>
	''' Starts the game using the selected language.
	''' </summary>
	''' <param name="language">Language to use</param>
	Private Sub StartLanguage(language As String)
		Dim farCry3 As New ProcessStartInfo

		Try
			' When the DX9 option is unchecked, the DirectX 11 executable is used.
			If optDX9.Checked = True Then
				farCry3.FileName = "farcry3.exe"
			Else
				farCry3.FileName = "farcry3_d3d11.exe"
			End If

			Dim offline As String = ""
			If chkOffline.Checked = True Then
				' The leading space separates the flag from the language, so "german" gives
				' "-language german -offline".
				offline = " -offline"
			End If

			' Runs the game from the launcher's own folder, the same folder the error message
			' names.
			farCry3.WorkingDirectory = Application.StartupPath
			farCry3.Arguments = "-language " & language & offline

			Process.Start(farCry3)
		Catch ex As Exception
			' The message shows the path and language but not the offline flag.
			MsgBox("Failed to start:" & vbCrLf & Application.StartupPath & "\" & farCry3.FileName & " -language " & language, MsgBoxStyle.Critical, "Error starting!")
		End Try
	End Sub

#Region "Buttons"
	Private Sub btnEnglish_Click(sender As Object, e As EventArgs) Handles btnEnglish.Click
		StartLanguage("english")
		End
	End Sub

	Private Sub btnGerman_Click(sender As Object, e As EventArgs) Handles btnGerman.Click
		StartLanguage("german")
		End
	End Sub

	Private Sub btnFrench_Click(sender As Object, e As EventArgs) Handles btnFrench.Click
		StartLanguage("french")
		End
	End Sub

	Private Sub btnItalian_Click(sender As Object, e As EventArgs) Handles btnItalian.Click
		StartLanguage("italian")
		End
	End Sub

	Private Sub btnSpanish_Click(sender As Object, e As EventArgs) Handles btnSpanish.Click
		StartLanguage("spanish")
		End
	End Sub

	Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
		End
	End Sub

	Private Sub btnMoreLanguages_Click(sender As Object, e As EventArgs) Handles btnMoreLanguages.Click
		' The caption names the set of languages that the next click will switch to.
		If pnlMoreLanguages.Visible = False Then
			btnMoreLanguages.Text = "LANGUAGES (VOICES)"
			pnlMoreLanguages.Visible = True
		Else
			btnMoreLanguages.Text = "MORE LANGUAGES (SUBS)"
			pnlMoreLanguages.Visible = False
		End If
	End Sub

	Private Sub btnNorwegian_Click(sender As Object, e As EventArgs) Handles btnNorwegian.Click
		StartLanguage("norwegian")
		End
	End Sub

	Private Sub btnSwedish_Click(sender As Object, e As EventArgs) Handles btnSwedish.Click
		StartLanguage("swedish")
		End
	End Sub

	Private Sub btnDanish_Click(sender As Object, e As EventArgs) Handles btnDanish.Click
		StartLanguage("danish")
		End
	End Sub

	Private Sub btnPolish_Click(sender As Object, e As EventArgs) Handles btnPolish.Click
		StartLanguage("polish")
		End
	End Sub

	Private Sub btnDutch_Click(sender As Object, e As EventArgs) Handles btnDutch.Click
		StartLanguage("dutch")
		End
	End Sub

	Private Sub btnPortuguese_Click(sender As Object, e As EventArgs) Handles btnPortuguese.Click
		StartLanguage("portuguese")
		End
	End Sub
#End Region
End Class
