''' <summary>
''' Edits six settings stored one value per line in fr3.dat. On load the file's values are read back
''' into the sliders, checkboxes and radio buttons; Enter writes the current states back and closes;
''' Cancel closes without writing. The load and save handlers must agree on line order and
''' encodings.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Writes six lines in the same order Form1_Load reads them, so changing the order on one side
    ''' alone shifts every later setting.
    ''' </summary>
    Private Sub ButtonEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter.Click
        ' FreeFile returns an unused file number, which FileOpen, PrintLine and FileClose must all
        ' share.
        Dim FileNumber As Integer = FreeFile()

        Try
            ' Output mode creates the file or replaces its contents.
            FileOpen(FileNumber, "fr3.dat", OpenMode.Output)
        Catch ex As Exception
            MessageBox.Show("設定ファイルの保存に失敗しました。", "追加設定", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Volumes are stored as (value - 10) * 1000, so slider 10 saves 0 and slider 7 saves
        ' -3000.
        PrintLine(FileNumber, ((TrackBarSE.Value - 10) * 1000).ToString())
        PrintLine(FileNumber, ((TrackBarBGM.Value - 10) * 1000).ToString())
        ' Flags are written as 1 or 0; Load treats only 1 as checked.
        If CheckBox16bit.Checked = True Then PrintLine(FileNumber, "1") Else PrintLine(FileNumber, "0")
        If CheckBoxNoBack.Checked = True Then PrintLine(FileNumber, "1") Else PrintLine(FileNumber, "0")
        ' Only the full-screen choice is saved; 0 means Load selects the window option.
        If RadioButtonFullScreen.Checked = True Then PrintLine(FileNumber, "1") Else PrintLine(FileNumber, "0")
        ' Frame rate code: 0 is 60 FPS, 1 is 30, 2 is 20.
        If RadioButton60.Checked = True Then PrintLine(FileNumber, "0") _
            Else If RadioButton30.Checked = True Then PrintLine(FileNumber, "1") Else PrintLine(FileNumber, "2")

        FileClose(FileNumber)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Nothing is written, so changes made on the form are discarded.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

        Me.Close()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FileNumber As Integer = FreeFile()
        Dim Setting As Integer

        Try
            ' A missing file raises FileNotFoundException, a subclass of IOException, so it
            ' reaches this handler.
            FileOpen(FileNumber, "fr3.dat", OpenMode.Input)
        Catch ex As IO.IOException
            MessageBox.Show("設定ファイルの読み込みに失敗しました。" & System.Environment.NewLine & "新規に作成します。", "追加設定", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Controls keep their designer defaults when the file cannot be opened.
            Exit Sub
        End Try

        Try
            ' A missing or non-numeric line throws; controls set before it keep their new values
            ' and later ones keep their defaults.
            Input(FileNumber, Setting)
            ' This reverses the save formula: -3000 gives 10 - 3 = 7.
            TrackBarSE.Value = CInt(10 - Setting / -1000)
            Input(FileNumber, Setting)
            TrackBarBGM.Value = CInt(10 - Setting / -1000)
            Input(FileNumber, Setting)
            If Setting = 1 Then CheckBox16bit.Checked = True Else CheckBox16bit.Checked = False
            Input(FileNumber, Setting)
            If Setting = 1 Then CheckBoxNoBack.Checked = True Else CheckBoxNoBack.Checked = False
            Input(FileNumber, Setting)
            If Setting = 1 Then RadioButtonFullScreen.Checked = True Else RadioButtonWindow.Checked = True
            Input(FileNumber, Setting)
            ' Any code other than 0 or 1 selects 20 FPS.
            If Setting = 0 Then RadioButton60.Checked = True _
                Else If Setting = 1 Then RadioButton30.Checked = True Else RadioButton20.Checked = True
        Catch ex As Exception
            MessageBox.Show("設定ファイルの読み込みに失敗しました。" & System.Environment.NewLine & "新規に作成します。", "追加設定", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Runs after both a full read and a caught failure.
        FileClose(FileNumber)

    End Sub
End Class
