''' <summary>
''' Collects a hotword and a target location through three parallel input groups: one for a file,
''' one for a folder and one for a URL. Each group's add button passes its word and location to
''' tryToAdd, which rejects empty fields and duplicates before calling addHotWord and updateData and
''' closing the form. The hotword boxes accept only ASCII letters and backspace, and each cancel
''' button just closes the form.
''' </summary>
Public Class frmAddHotword

  Private Sub cmdBrowseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseFile.Click
    dlgFile.Title = "Select a File: "
    dlgFile.ShowDialog()
  End Sub

  ''' <summary>
  ''' txtFile is filled here rather than from ShowDialog's return value because FileOk fires only
  ''' when a file is confirmed, so cancelling the dialog leaves the earlier text as it was.
  ''' </summary>
  Private Sub dlgFile_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dlgFile.FileOk
    txtFile.Text = dlgFile.FileName
  End Sub

  Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCancel.Click
    Me.Close()
  End Sub

  Private Sub cmdCancelFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelFolder.Click
    Me.Close()
  End Sub

  Private Sub cmdBrowseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowseFolder.Click
    If dlgFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
      txtFolder.Text = dlgFolder.SelectedPath
    End If
  End Sub

  Private Sub cmdCancelURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelURL.Click
    Me.Close()
  End Sub

  Private Sub txtFileHotword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFileHotword.KeyPress
    Dim KeyAscii As Integer
    KeyAscii = Asc(e.KeyChar)
    ' Keeps A–Z (65–90), a–z (97–122) and backspace (8), and replaces every other key with Chr(0),
    ' which the box does not insert. For example, "5" is 53, which is outside both ranges and not
    ' 8, so it is dropped.
    If (KeyAscii < 65 Or KeyAscii > 90) And (KeyAscii < 97 Or KeyAscii > 122) And KeyAscii <> 8 Then
      e.KeyChar = Chr(0)
    End If
  End Sub

  Private Sub txtFolderHotword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolderHotword.KeyPress
    Dim KeyAscii As Integer
    KeyAscii = Asc(e.KeyChar)
    If (KeyAscii < 65 Or KeyAscii > 90) And (KeyAscii < 97 Or KeyAscii > 122) And KeyAscii <> 8 Then
      e.KeyChar = Chr(0)
    End If
  End Sub

  Private Sub txtURLHotword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtURLHotword.KeyPress
    Dim KeyAscii As Integer
    KeyAscii = Asc(e.KeyChar)
    If (KeyAscii < 65 Or KeyAscii > 90) And (KeyAscii < 97 Or KeyAscii > 122) And KeyAscii <> 8 Then
      e.KeyChar = Chr(0)
    End If
  End Sub

  Private Sub tryToAdd(ByVal word As String, ByVal location As String)
    If Len(word) = 0 Or Len(location) = 0 Then
      MsgBox("Please fill all the fields.", MsgBoxStyle.OkOnly, "PELTEFEN HotWords")
    Else
      ' VB's And evaluates both operands, so hotWordExist is still called when thereAreHotwords
      ' returns False.
      If (thereAreHotwords() And hotWordExist(hotwords, word)) Then
        MsgBox("The Hotword " & word & " already exist.")
      Else
        ' After either message above, the form stays open with its fields intact; only a
        ' successful add closes it.
        addHotWord(word, location)
        updateData()
        Me.Close()
      End If
    End If
  End Sub

  Private Sub btnAddFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFile.Click
    tryToAdd(txtFileHotword.Text, txtFile.Text)
  End Sub

  Private Sub cmdAddFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddFolder.Click
    tryToAdd(txtFolderHotword.Text, txtFolder.Text)
  End Sub

  Private Sub cmdAddURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddURL.Click
    tryToAdd(txtURLHotword.Text, txtURL.Text)
  End Sub
End Class
