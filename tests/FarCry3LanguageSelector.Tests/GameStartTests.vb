Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Xunit

' The language buttons and EXIT end the whole process, so these tests run the built launcher as
' its own process from a fresh folder, under the test run's X display, and click it with xdotool.
' Each of its controls is an X window named after its text.
Public Class GameStartTests
	Implements IDisposable

	Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
	Private launcher As Process

	Private Sub StartLauncher(withGame As Boolean)
		Dim built As String = AppDomain.CurrentDomain.BaseDirectory
		Directory.CreateDirectory(folder)
		' The launcher runs from a copy of every DLL in the test output plus its exe, so it sees
		' only this folder.
		For Each part In Directory.GetFiles(built, "*.dll").Append(Path.Combine(built, "FarCry3LanguageSelector.exe"))
			File.Copy(part, Path.Combine(folder, Path.GetFileName(part)))
		Next
		If withGame Then
			File.Copy(Path.Combine(built, "farcry3.exe"), Path.Combine(folder, "farcry3.exe"))
			File.Copy(Path.Combine(built, "farcry3.exe"), Path.Combine(folder, "farcry3_d3d11.exe"))
		End If
		Dim start As New ProcessStartInfo("mono", "FarCry3LanguageSelector.exe") With {.WorkingDirectory = folder, .UseShellExecute = False}
		launcher = Process.Start(start)
		' Waiting for the EXIT window makes sure the form is on screen before any test clicks it.
		WindowOf("EXIT")
	End Sub

	Private Shared Function WindowOf(text As String) As String
		Dim deadline As Date = Date.Now.AddSeconds(30)
		Do
			' The escaped text is anchored with ^ and $, so "FRENCH" cannot match a longer name
			' and the parentheses in "MORE LANGUAGES (SUBS)" are literal.
			Dim found As String = Run("xdotool", "search --onlyvisible --name ""^" & Regex.Escape(text) & "$""")
			' A search that finds nothing trims to "", so the loop retries every 200 ms for up to
			' 30 seconds; with several matches, the first id is used.
			If found <> "" Then Return found.Split(ControlChars.Lf)(0)
			Thread.Sleep(200)
		Loop While Date.Now < deadline
		Throw New TimeoutException("No window shows " & text)
	End Function

	Private Shared Sub Click(text As String)
		Run("xdotool", "mousemove --window " & WindowOf(text) & " 5 5 click 1")
	End Sub

	Private Shared Function Run(program As String, arguments As String) As String
		Using tool As Process = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
			' Output is read to the end before waiting, so a full pipe cannot block the tool.
			Dim output As String = tool.StandardOutput.ReadToEnd()
			tool.WaitForExit()
			Return output.Trim()
		End Using
	End Function

	' Once the launcher has closed, the line that the stand-in game wrote when it was started: file
	' name, arguments, working directory.
	Private Function GameStart() As String
		Assert.True(launcher.WaitForExit(20000))
		Dim log As String = Path.Combine(folder, "stand-in.log")
		Dim deadline As Date = Date.Now.AddSeconds(20)
		' The game may write its line after the launcher has exited, so the log is polled for up
		' to 20 seconds.
		While Not File.Exists(log) AndAlso Date.Now < deadline
			Thread.Sleep(200)
		End While
		Return File.ReadAllText(log).TrimEnd()
	End Function

	Private Sub AssertLauncherClosedAndNothingStarted()
		Assert.True(launcher.WaitForExit(20000))
		' The two-second pause gives a game started at exit time the chance to write its log
		' before its absence is checked.
		Thread.Sleep(2000)
		Assert.False(File.Exists(Path.Combine(folder, "stand-in.log")))
	End Sub

	<Fact>
	Public Sub AVoiceLanguageStartsOriginalDxOfflineFromTheLaunchersFolder()
		StartLauncher(True)
		Click("ENGLISH")
		Assert.Equal("farcry3.exe" & vbTab & "-language english -offline" & vbTab & folder, GameStart())
	End Sub

	<Fact>
	Public Sub DirectX11WithOfflineModeUncheckedStartsTheD3d11GameWithoutOffline()
		StartLauncher(True)
		Click("DirectX 11")
		' Clicking the checkbox unchecks offline mode, so -offline drops from the arguments.
		Click("Offline-mode")
		Click("FRENCH")
		Assert.Equal("farcry3_d3d11.exe" & vbTab & "-language french" & vbTab & folder, GameStart())
	End Sub

	<Fact>
	Public Sub ASubtitleLanguageOnThePanelStartsTheGame()
		StartLauncher(True)
		Click("MORE LANGUAGES (SUBS)")
		Click("POLISH")
		Assert.Equal("farcry3.exe" & vbTab & "-language polish -offline" & vbTab & folder, GameStart())
	End Sub

	<Fact>
	Public Sub WithNoGameBesideItTheMessageNamesThePathAndLanguageThenTheLauncherCloses()
		StartLauncher(False)
		Click("GERMAN")
		Dim message As String = ""
		Dim deadline As Date = Date.Now.AddSeconds(20)
		' The box or clipboard may not be ready yet, so Ctrl+C is repeated until the text arrives
		' or 20 seconds pass.
		While Not message.Contains("Failed to start:") AndAlso Date.Now < deadline
			' The message box copies its text on Ctrl+C.
			Run("xdotool", "key --window " & WindowOf("Error starting!") & " ctrl+c")
			message = Run("xclip", "-o -selection clipboard")
		End While
		Assert.Contains("Failed to start:" & vbCrLf & folder & "\farcry3.exe -language german", message)
		Click("OK")
		AssertLauncherClosedAndNothingStarted()
	End Sub

	<Fact>
	Public Sub ExitClosesTheLauncherAndStartsNothing()
		StartLauncher(True)
		Click("EXIT")
		AssertLauncherClosedAndNothingStarted()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		' A failed test can leave the launcher open; it is killed before its folder is deleted.
		If launcher IsNot Nothing AndAlso Not launcher.HasExited Then launcher.Kill()
		Directory.Delete(folder, True)
	End Sub
End Class
