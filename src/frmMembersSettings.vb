Imports System.IO

' Close before Dispose ends ShowDialog as a close does, so that under Mono the main window is
' enabled again; Dispose alone leaves it disabled.
Public Class frmMembersSettings

    Private Sub CancelTextList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelTextList.Click
        ' Closes without saving; the settings keep their previous values.
        Close()
        Dispose()
    End Sub

    Private Sub frmMembersSettings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' A statement that fails is skipped, so a missing entry leaves its control at the designer
        ' default. The default settings have no entry 16 until the first save.
        On Error Resume Next
        CheckBox1.Checked = CBool(My.Settings.memberSettings.Item(0))
        CheckBox2.Checked = CBool(My.Settings.memberSettings.Item(1))
        NumericUpDown3.Value = CInt(My.Settings.memberSettings.Item(2))
        CheckBox3.Checked = CBool(My.Settings.memberSettings.Item(3))
        CheckBox4.Checked = CBool(My.Settings.memberSettings.Item(4))
        CheckBox5.Checked = CBool(My.Settings.memberSettings.Item(5))
        NumericUpDown1.Value = CInt(My.Settings.memberSettings.Item(6))
        CheckBox6.Checked = CBool(My.Settings.memberSettings.Item(7))
        NumericUpDown2.Value = CInt(My.Settings.memberSettings.Item(8))
        CheckBox7.Checked = CBool(My.Settings.memberSettings.Item(9))
        NumericUpDown4.Value = CInt(My.Settings.memberSettings.Item(10))
        NumericUpDown5.Value = CInt(My.Settings.memberSettings.Item(11))
        CheckBox8.Checked = CBool(My.Settings.memberSettings.Item(12))
        CheckBox9.Checked = CBool(My.Settings.memberSettings.Item(13))
        NumericUpDown6.Value = CInt(My.Settings.memberSettings.Item(14))
        TextBox1.Text = My.Settings.memberSettings.Item(15)
        MemberFilePath.Text = My.Settings.memberSettings.Item(16)
        buildMemberList()
    End Sub

    ''' <summary>
    ''' Too few members only warns, as in frmReverseSettings: the settings are saved and the draw
    ''' marked ready either way, and the draw itself refuses to run with fewer than 5 entries.
    ''' </summary>
    Private Sub SaveTextList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveTextList.Click
        Dim members As Integer = 0
        ' Blank lines are not members; the draw skips them as well.
        For Each row In MemberList.Items
            If row <> "" Then members += 1
        Next
        If members < 5 Then
            If MemberFilePath.Text = "" Then
                MsgBox("You have not provided a member file, your settings will be saved but a member file is required before a member draw can be run.", MsgBoxStyle.OkOnly, "No file specified")
            Else
                MsgBox("You have less than 5 available members in your current member file. Please increase the number of members available in your member file to at least 5 prior to your draw otherwise the draw will not be permitted to run.", MsgBoxStyle.OkOnly, "Not enough Members")
            End If
        End If

        My.Settings.memberSettings.Clear()
        ' These indices are the ones RunMembersDraw_Click and Load read; each Insert lands at the
        ' current end of the list.
        My.Settings.memberSettings.Insert(0, CheckBox1.Checked.ToString)
        My.Settings.memberSettings.Insert(1, CheckBox2.Checked.ToString)
        My.Settings.memberSettings.Insert(2, NumericUpDown3.Value.ToString)
        My.Settings.memberSettings.Insert(3, CheckBox3.Checked.ToString)
        My.Settings.memberSettings.Insert(4, CheckBox4.Checked.ToString)
        My.Settings.memberSettings.Insert(5, CheckBox5.Checked.ToString)
        My.Settings.memberSettings.Insert(6, NumericUpDown1.Value.ToString)
        My.Settings.memberSettings.Insert(7, CheckBox6.Checked.ToString)
        My.Settings.memberSettings.Insert(8, NumericUpDown2.Value.ToString)
        My.Settings.memberSettings.Insert(9, CheckBox7.Checked.ToString)
        My.Settings.memberSettings.Insert(10, NumericUpDown4.Value.ToString)
        My.Settings.memberSettings.Insert(11, NumericUpDown5.Value.ToString)
        My.Settings.memberSettings.Insert(12, CheckBox8.Checked.ToString)
        My.Settings.memberSettings.Insert(13, CheckBox9.Checked.ToString)
        My.Settings.memberSettings.Insert(14, NumericUpDown6.Value.ToString)
        My.Settings.memberSettings.Insert(15, TextBox1.Text)
        My.Settings.memberSettings.Insert(16, MemberFilePath.Text)
        My.Settings.memberReady.Item(2) = "GoodToGo"
        My.Settings.Save()
        Close()
        Dispose()
    End Sub

    Private Sub btnMemberFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMemberFile.Click
        Dim theDialog As New OpenFileDialog()
        theDialog.Filter = "txt files (*.txt)|*.txt"
        theDialog.RestoreDirectory = True
        If theDialog.ShowDialog() = DialogResult.OK Then
            MemberFilePath.Text = theDialog.FileName
        End If
        buildMemberList()
    End Sub

    ''' <summary>
    ''' Lists the member file one line to a row, as frmReverseSettings does in names mode; a missing
    ''' file leaves the list empty.
    ''' </summary>
    Private Sub buildMemberList()
        MemberList.Items.Clear()
        If File.Exists(MemberFilePath.Text) Then
            MemberList.Items.AddRange(File.ReadAllLines(MemberFilePath.Text))
        ElseIf MemberFilePath.Text <> "" Then
            MsgBox("The member file does not exist, please select a new file or repair the file specified.", MsgBoxStyle.OkOnly, "Member File Error")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list when a path is typed or pasted by hand instead of chosen in the dialog.
    ''' </summary>
    Private Sub MemberFilePath_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles MemberFilePath.Leave
        buildMemberList()
    End Sub
End Class
