''' <summary>
''' Drives Form1 as the program does: Show runs Form1_Load, the buttons are pressed with PerformClick.
''' Each test works in a temporary folder of its own, since Form1 reads and writes fr3.dat there.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Each test class instance gets its own random folder name, and the constructor below makes it
    ''' the working directory, so the relative "fr3.dat" in every test resolves there.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Sample As String = String.Join(Environment.NewLine, "-3000", "-5000", "1", "0", "1", "2") & Environment.NewLine

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        ' The working directory is process-wide, and the start test's program and every Form1
        ' resolve "fr3.dat" against it.
        Environment.CurrentDirectory = Folder
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal Form As Form, ByVal Name As String) As T
        ' Searches nested controls as well as top-level ones and takes the first match. A wrong
        ' name fails on the index and a wrong type fails on the cast, so a renamed control breaks
        ' the test loudly.
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsGroupsAndButtons()
        IO.File.WriteAllText("fr3.dat", Sample)
        Dim Started As Form = Nothing
        Dim Parts As String = Nothing
        ' Tick only fires while a message loop runs. Here that loop is the one the program's entry
        ' point starts, so the handler sees the form after startup and closing it lets the entry
        ' point return.
        Using Look As New Timer() With {.Interval = 200}
            AddHandler Look.Tick, Sub()
                                      Look.Stop()
                                      Started = Application.OpenForms(0)
                                      ' Only the form's top-level controls are read, in collection
                                      ' order, so the expected string also fixes the order of the
                                      ' four groups and two buttons.
                                      Parts = String.Join("|", Started.Controls.Cast(Of Control)().Select(Function(Part) Part.Text))
                                      Started.Close()
                                  End Sub
            Look.Start()
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        Assert.IsType(Of Form1)(Started)
        Assert.Equal("FIGHTING RAVEN 追加設定", Started.Text)
        Assert.Equal("描画回数|音量|ウインドウモード|動作軽量化オプション|キャンセル|更新", Parts)
    End Sub

    <Fact>
    Public Sub LoadShowsTheSixSettings()
        IO.File.WriteAllText("fr3.dat", Sample)
        Using Dialog As New Form1()
            Dialog.Show()
            ' Sample's -3000 and -5000 are expected to map to 7 and 5, that is 10 plus the value
            ' divided by 1000.
            Assert.Equal(7, Find(Of TrackBar)(Dialog, "TrackBarSE").Value)
            Assert.Equal(5, Find(Of TrackBar)(Dialog, "TrackBarBGM").Value)
            Assert.True(Find(Of CheckBox)(Dialog, "CheckBox16bit").Checked)
            Assert.False(Find(Of CheckBox)(Dialog, "CheckBoxNoBack").Checked)
            Assert.True(Find(Of RadioButton)(Dialog, "RadioButtonFullScreen").Checked)
            ' The last line of Sample, 2, is expected to select RadioButton20.
            Assert.True(Find(Of RadioButton)(Dialog, "RadioButton20").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub EnterSavesTheSixSettingsAndCloses()
        IO.File.WriteAllText("fr3.dat", Sample)
        Using Dialog As New Form1()
            Dialog.Show()
            Find(Of TrackBar)(Dialog, "TrackBarSE").Value = 3
            Find(Of TrackBar)(Dialog, "TrackBarBGM").Value = 10
            Find(Of CheckBox)(Dialog, "CheckBox16bit").Checked = False
            Find(Of CheckBox)(Dialog, "CheckBoxNoBack").Checked = True
            Find(Of RadioButton)(Dialog, "RadioButtonWindow").Checked = True
            Find(Of RadioButton)(Dialog, "RadioButton30").Checked = True
            Find(Of Button)(Dialog, "ButtonEnter").PerformClick()
            Assert.False(Dialog.Visible)
        End Using
        ' This is traced back through the same mapping: SE 3 gives (3-10)*1000 = -7000, BGM 10
        ' gives 0, the unchecked box gives 0 and the checked one 1, Window gives 0, and
        ' RadioButton30 gives 1.
        Assert.Equal(New String() {"-7000", "0", "0", "1", "0", "1"}, IO.File.ReadAllLines("fr3.dat"))
    End Sub

    <Fact>
    Public Sub CancelClosesAndLeavesTheFile()
        IO.File.WriteAllText("fr3.dat", Sample)
        ' Bytes are compared so that any rewrite would be noticed, even one with the same text.
        Dim Before As Byte() = IO.File.ReadAllBytes("fr3.dat")
        Using Dialog As New Form1()
            Dialog.Show()
            Find(Of TrackBar)(Dialog, "TrackBarSE").Value = 1
            Find(Of Button)(Dialog, "ButtonCancel").PerformClick()
            Assert.False(Dialog.Visible)
        End Using
        Assert.Equal(Before, IO.File.ReadAllBytes("fr3.dat"))
    End Sub

    ''' <summary>Runs Action and closes the error box it shows; returns the box's caption, or Nothing.</summary>
    Private Shared Function ErrorBoxOf(ByVal Action As Action) As String
        Dim Shown As String = Nothing
        Using Dismiss As New Timer() With {.Interval = 200}
            AddHandler Dismiss.Tick, Sub()
                                         ' A box shown from inside Action runs its own modal loop,
                                         ' which keeps this timer ticking. The first open form
                                         ' that is not a Form1 is taken as the box.
                                         For Each Open As Form In Application.OpenForms
                                             ' Exit For stops the loop at once, because closing a
                                             ' form changes OpenForms while it is being
                                             ' enumerated.
                                             If Not TypeOf Open Is Form1 Then Shown = Open.Text : Open.Close() : Exit For
                                         Next
                                     End Sub
            Dismiss.Start()
            Action()
        End Using
        Return Shown
    End Function

    <Fact>
    Public Sub MissingFileShowsTheErrorAndKeepsTheDefaults()
        Using Dialog As New Form1()
            Assert.Equal("追加設定", ErrorBoxOf(AddressOf Dialog.Show))
            Assert.Equal(10, Find(Of TrackBar)(Dialog, "TrackBarSE").Value)
            Assert.Equal(10, Find(Of TrackBar)(Dialog, "TrackBarBGM").Value)
            Assert.False(Find(Of CheckBox)(Dialog, "CheckBox16bit").Checked)
            Assert.True(Find(Of RadioButton)(Dialog, "RadioButtonWindow").Checked)
            Assert.True(Find(Of RadioButton)(Dialog, "RadioButton60").Checked)
        End Using
        ' Loading is expected to report the error without creating the file.
        Assert.False(IO.File.Exists("fr3.dat"))
    End Sub

    <Fact>
    Public Sub ShortFileShowsTheErrorAndIsSavedAgain()
        IO.File.WriteAllText("fr3.dat", "-3000" & Environment.NewLine)
        Using Dialog As New Form1()
            Assert.Equal("追加設定", ErrorBoxOf(AddressOf Dialog.Show))
            Find(Of Button)(Dialog, "ButtonEnter").PerformClick()
        End Using
        ' The first line still sets SE to 7 and is saved back as -3000. The rest are expected to
        ' keep the defaults from the missing-file test, and each default is written as 0.
        Assert.Equal(New String() {"-3000", "0", "0", "0", "0", "0"}, IO.File.ReadAllLines("fr3.dat"))
    End Sub

    <Fact>
    Public Sub EnterShowsTheErrorAndStaysOpenWhenTheFileIsLocked()
        IO.File.WriteAllText("fr3.dat", Sample)
        Using Dialog As New Form1()
            Dialog.Show()
            ' FileShare.None holds the file exclusively, so Form1's write on Enter fails while the
            ' lock lives.
            Using Lock As New IO.FileStream("fr3.dat", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.None)
                Assert.Equal("追加設定", ErrorBoxOf(AddressOf Find(Of Button)(Dialog, "ButtonEnter").PerformClick))
            End Using
            ' After a failed save, the dialog is expected to stay open so the settings can be
            ' saved again.
            Assert.True(Dialog.Visible)
        End Using
    End Sub
End Class
