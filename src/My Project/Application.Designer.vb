Namespace My
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.Far_Cry_3_Language_Selector.frmMain
		End Sub
	End Class
End Namespace
