Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Far_Cry_3_Language_Selector
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The form in this test process, under the test run's X display: the panel toggle does not end it.
' Each test pumps once after closing the form, so that its windows leave the display before
' GameStartTests looks for the launcher's by their text.
Public Class StartTests
	<Fact>
	Public Sub TheProgramsStartOpensFrmMainWithItsBackgroundImageAndIcon()
		Dim startup As Type = GetType(frmMain).Assembly.EntryPoint.DeclaringType
		Assert.Equal("Far_Cry_3_Language_Selector.My.MyApplication", startup.FullName)
		Dim app As Object = Activator.CreateInstance(startup, True)
		startup.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
		Using form As Form = startup.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
			Assert.IsType(Of frmMain)(form)
			form.Show()
			Assert.True(form.Visible)
			Assert.Equal(New Size(486, 309), form.BackgroundImage.Size)
			Assert.NotNull(form.Icon)
		End Using
		Application.DoEvents()
	End Sub

	<Fact>
	Public Sub MoreLanguagesShowsTheSubtitlePanelAndASecondClickHidesIt()
		Using form As New frmMain
			form.Show()
			Dim more As Button = form.Controls("btnMoreLanguages")
			Dim panel As Control = form.Controls("pnlMoreLanguages")
			Assert.False(panel.Visible)
			more.PerformClick()
			Assert.True(panel.Visible)
			Assert.Equal("LANGUAGES (VOICES)", more.Text)
			more.PerformClick()
			Assert.False(panel.Visible)
			Assert.Equal("MORE LANGUAGES (SUBS)", more.Text)
		End Using
		Application.DoEvents()
	End Sub
End Class
