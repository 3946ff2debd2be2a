''' <summary>
''' Holds the hotwords (word to target) and stores them in hotwords.txt in the program's folder,
''' one a line: the word, a tab, the target.
''' </summary>
Module modHotwords
  Public hotwords As New Dictionary(Of String, String)
  Public dataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hotwords.txt")

  Public Sub Main()
    updateData()
    Application.Run(New frmAddHotword())
  End Sub

  Public Function thereAreHotwords() As Boolean
    Return hotwords.Count > 0
  End Function

  Public Function hotWordExist(ByVal list As Dictionary(Of String, String), ByVal word As String) As Boolean
    Return list.ContainsKey(word)
  End Function

  Public Sub addHotWord(ByVal word As String, ByVal location As String)
    IO.File.AppendAllText(dataFile, word & vbTab & location & vbCrLf)
  End Sub

  Public Sub updateData()
    hotwords.Clear()
    If IO.File.Exists(dataFile) Then
      For Each line As String In IO.File.ReadAllLines(dataFile)
        Dim parts() As String = Split(line, vbTab, 2)
        hotwords(parts(0)) = parts(1)
      Next
    End If
  End Sub
End Module
