''' <summary>
''' Drives frmAddHotword shown as the program shows it, against the data file beside the tests.
''' </summary>
Public Class HotwordTests
  Implements IDisposable

  ''' <summary>
  ''' Each test gets a new instance, so this runs before every test: it removes any data file and
  ''' reloads, leaving hotwords empty. File.Delete does nothing when the file is missing.
  ''' </summary>
  Public Sub New()
    IO.File.Delete(dataFile)
    updateData()
  End Sub

  ''' <summary>
  ''' Deletes the file again after each test so no stored lines carry over into the next test.
  ''' </summary>
  Public Sub Dispose() Implements IDisposable.Dispose
    IO.File.Delete(dataFile)
  End Sub

  ''' <summary>
  ''' Show returns at once, unlike a modal ShowDialog, so the test can fill fields and click buttons
  ''' on the open form.
  ''' </summary>
  Private Function ShowDialog() As frmAddHotword
    Dim form As New frmAddHotword()
    form.Show()
    Return form
  End Function

  ''' <summary>
  ''' Clicks a button on its tab and closes the message box that comes up; returns its title, or
  ''' Nothing when none came up.
  ''' </summary>
  Private Function Click(ByVal form As frmAddHotword, ByVal tab As TabPage, ByVal button As Button) As String
    ' Stays Nothing unless the tick finds some open form other than the dialog; that form's title
    ' is taken and the form is closed.
    Dim title As String = Nothing
    Dim timer As New Timer With {.Interval = 200}
    ' A Windows Forms timer ticks on the UI thread, so it can only fire while messages are being
    ' pumped during the click.
    AddHandler timer.Tick, Sub()
                             For Each open As Form In Application.OpenForms
                               If open IsNot form Then
                                 timer.Stop()
                                 title = open.Text
                                 open.Close()
                                 Exit For
                               End If
                             Next
                           End Sub
    ' PerformClick raises Click only when the button can be selected, which a button on a tab that
    ' isn't shown cannot be.
    form.tabAdd.SelectedTab = tab
    ' The timer is started before the click because PerformClick does not return until the
    ' handler, and any modal window it opens, has finished.
    timer.Start()
    button.PerformClick()
    ' Stops the timer if no other form came up, so a later tick cannot close an unrelated form.
    timer.Dispose()
    Return title
  End Function

  ''' <summary>Adds through the URL tab of the given dialog; returns the message box's title, as Click.</summary>
  Private Function Add(ByVal form As frmAddHotword, ByVal word As String, ByVal location As String) As String
    form.txtURLHotword.Text = word
    form.txtURL.Text = location
    Return Click(form, form.tabURL, form.cmdAddURL)
  End Function

  <Fact>
  Public Sub AddOnEachTabStoresTheHotwordAndCloses()
    Dim form As frmAddHotword = ShowDialog()
    form.txtFileHotword.Text = "notes"
    form.txtFile.Text = "/tmp/notes.txt"
    Assert.Null(Click(form, form.tabFile, form.btnAddFile))
    Assert.True(form.IsDisposed)

    form = ShowDialog()
    form.txtFolderHotword.Text = "music"
    form.txtFolder.Text = "/tmp/music"
    Assert.Null(Click(form, form.tabFolder, form.cmdAddFolder))
    Assert.True(form.IsDisposed)

    form = ShowDialog()
    Assert.Null(Add(form, "news", "http://localhost/news"))
    Assert.True(form.IsDisposed)

    ' Lines are expected in the order added; ReadAllLines gives no empty entry for the final line
    ' break.
    Assert.Equal({"notes" & vbTab & "/tmp/notes.txt", "music" & vbTab & "/tmp/music", "news" & vbTab & "http://localhost/news"}, IO.File.ReadAllLines(dataFile))
    ' The test never calls updateData, so these checks expect the form itself to have refreshed
    ' hotwords.
    Assert.Equal("/tmp/notes.txt", hotwords("notes"))
    Assert.Equal("/tmp/music", hotwords("music"))
    Assert.Equal("http://localhost/news", hotwords("news"))
  End Sub

  <Fact>
  Public Sub AnEmptyFieldShowsTheMessageAndStoresNothing()
    Dim form As frmAddHotword = ShowDialog()
    form.txtFile.Text = "/tmp/notes.txt"
    Assert.Equal("PELTEFEN HotWords", Click(form, form.tabFile, form.btnAddFile))
    form.txtFileHotword.Text = "notes"
    form.txtFile.Text = ""
    Assert.Equal("PELTEFEN HotWords", Click(form, form.tabFile, form.btnAddFile))
    Assert.False(form.IsDisposed)
    ' addHotWord would create the file, so its absence shows that neither refused add wrote
    ' anything.
    Assert.False(IO.File.Exists(dataFile))
    form.Close()
  End Sub

  <Fact>
  Public Sub HotwordBoxesTakeOnlyLettersAndBackspace()
    Dim form As frmAddHotword = ShowDialog()
    ' OnKeyPress is protected, so it is reached through reflection; calling it raises KeyPress on
    ' the box.
    Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
    For Each box As TextBox In {form.txtFileHotword, form.txtFolderHotword, form.txtURLHotword}
      ' Chr(8) is backspace; "@[`{" are the characters on either side of A–Z and a–z, plus a digit
      ' and a space.
      For Each key As Char In "AZaz" & Chr(8) & "@[`{1 "
        Dim e As New KeyPressEventArgs(key)
        onKeyPress.Invoke(box, {e})
        Assert.Equal(If(Char.IsLetter(key) Or key = Chr(8), key, Chr(0)), e.KeyChar)
      Next
    Next
    form.Close()
  End Sub

  <Fact>
  Public Sub CancelClosesAndStoresNothing()
    Dim form As frmAddHotword = ShowDialog()
    form.txtFileHotword.Text = "notes"
    form.txtFile.Text = "/tmp/notes.txt"
    Click(form, form.tabFile, form.bntCancel)
    Assert.True(form.IsDisposed)
    form = ShowDialog()
    Click(form, form.tabFolder, form.cmdCancelFolder)
    Assert.True(form.IsDisposed)
    form = ShowDialog()
    Click(form, form.tabURL, form.cmdCancelURL)
    Assert.True(form.IsDisposed)
    Assert.False(IO.File.Exists(dataFile))
  End Sub

  <Fact>
  Public Sub AStoredHotwordIsHeldAgainAfterANewStart()
    Add(ShowDialog(), "news", "http://localhost/news")
    hotwords.Clear()
    ' Rebuilds the dictionary from the file, as Main does at start.
    updateData()
    Assert.Equal("http://localhost/news", hotwords("news"))
  End Sub

  <Fact>
  Public Sub AStoredHotwordIsRefusedButAStoredTargetIsNot()
    Add(ShowDialog(), "news", "http://localhost/news")
    Dim form As frmAddHotword = ShowDialog()
    Assert.NotNull(Add(form, "news", "http://localhost/other"))
    Assert.False(form.IsDisposed)
    form.Close()
    form = ShowDialog()
    Assert.Null(Add(form, "headlines", "http://localhost/news"))
    Assert.True(form.IsDisposed)
    ' Exactly two lines, so the refused duplicate word added none.
    Assert.Equal({"news" & vbTab & "http://localhost/news", "headlines" & vbTab & "http://localhost/news"}, IO.File.ReadAllLines(dataFile))
  End Sub
End Class
