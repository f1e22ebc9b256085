' A plain stand-in for the game that the launcher starts: the game is a host program and is not
' rebuilt here. Built as farcry3.exe and as farcry3_d3d11.exe, it appends how it was started (its
' own file name, the arguments it got and its working directory) as one line to stand-in.log
' beside it, prints the same line, and ends.
Imports System.IO

Module Program
	Sub Main(args As String())
		Dim self As String = Reflection.Assembly.GetEntryAssembly().Location
		Dim line As String = Path.GetFileName(self) & vbTab & String.Join(" ", args) & vbTab & Environment.CurrentDirectory
		File.AppendAllText(Path.Combine(Path.GetDirectoryName(self), "stand-in.log"), line & Environment.NewLine)
		Console.WriteLine(line)
	End Sub
End Module
