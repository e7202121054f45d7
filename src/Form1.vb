''' <summary>
''' Builds a form that offers fixed script templates. Each template button plays a click sound,
''' writes one hard-coded multi-line script into RichTextBox1, selects and copies all of it to the
''' clipboard, and then confirms with a message box. RichTextBox1 is the only state the handlers
''' share: every press overwrites its text, and the copy replaces the clipboard contents. On load
''' the form looks for another running process with a fixed name and exits if it finds one. The menu
''' items exit, open web addresses through the shell, or show a credits box.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Filled once in Form1_Load with a snapshot of the processes that match the hard-coded name.
    ''' It is never refreshed, so later launches or exits are not reflected.
    ''' </summary>
    Private RunningCopies As Process()
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When this executable's process name matches the string, the array includes the current
        ' process, so one match is the normal case and two or more mean another copy is running.
        ' If the process name differs, this copy isn't counted and the check can behave
        ' differently.
        RunningCopies = Process.GetProcessesByName("WindowsApplication19")
        If RunningCopies.Count > 1 Then
            ' Silences any sound started through My.Computer.Audio before the blocking error box
            ' appears.
            My.Computer.Audio.Stop()
            MessageBox.Show("CLEO SCRIPT GENERATOR Is in use allready!", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reached only after the user dismisses the box, because MessageBox.Show is modal and
            ' blocks until then.
            Application.Exit()
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EXITToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub PAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PAGEToolStripMenuItem.Click
        ' Process.Start with a plain string hands it to the shell, which opens it with the
        ' registered handler. The call returns without waiting for that program.
        System.Diagnostics.Process.Start("www.modsite.example/user/SamPorter")
    End Sub

    Private Sub YOUTUBEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YOUTUBEToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://video.example/channel/SamPorter")
    End Sub

    Private Sub CREDITSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CREDITSToolStripMenuItem.Click
        MessageBox.Show("Made by SamPorter", "Credits", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Background mode does not block, so the text is written and copied while the click sound
        ' is still playing. A later Play call replaces a sound that is still playing.
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' Assigning Text replaces the whole content, so anything the user typed or a previous
        ' template wrote is lost. Lines are joined with vbNewLine, and the separator lines hold a
        ' single space rather than being empty.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "0000: NOP" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'PED'" & vbNewLine & _
                            " " & vbNewLine & _
                            "Model.Load(#MALE01)" & vbNewLine & _
                            "038B: load_requested_models" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_PED" & vbNewLine & _
                            "wait 0 ms" & vbNewLine & _
                            "Actor.Create(1@, CivFemale, #MALE01, 2493.70264, -1668.99878, 12.67434)" & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93:end_custom_thread"
        ' SelectAll has to come after the assignment so that Copy takes the new template and not
        ' the old text. Copy puts the selection on the clipboard, replacing its previous contents.
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        ' Shown only after the copy, so the clipboard already holds the script when the user reads
        ' the confirmation.
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' The generated script loads three models, waits 1000 ms once, creates three pickups at
        ' fixed coordinates and then ends its thread. There is no loop, so each pickup is created
        ' a single time.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "0000: NOP" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'WEAPON'" & vbNewLine & _
                            " " & vbNewLine & _
                            "Model.Load(#AK47)" & vbNewLine & _
                            "Model.Load(#MINIGUN)" & vbNewLine & _
                            "Model.Load(#TEC9)" & vbNewLine & _
                            "038B: load_requested_models" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_WEAPONPICKUP" & vbNewLine & _
                            "wait 1000 ms" & vbNewLine & _
                            "032B: $WEAPON_PICKUP_AK47 = create_weapon_pickup #AK47 group 15 ammo 100 at 2467.90674 -1717.59766 13.49013" & vbNewLine & _
                            "032B: $WEAPON_PICKUP_MINIGUN = create_weapon_pickup #MINIGUN group 15 ammo 100 at 2463.38013 -1716.42224 13.49013" & vbNewLine & _
                            "032B: $WEAPON_PICKUP_TEC9 = create_weapon_pickup #TEC9 group 15 ammo 100 at 2459.04980 -1714.98828 13.49013" & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93: end_custom_thread"
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' The label and else_jump form a polling loop that waits 100 ms and rechecks the condition
        ' line until it holds. Only then do the create and kill lines run, once, before the thread
        ' ends.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'PED2'" & vbNewLine & _
                            " " & vbNewLine & _
                            "Model.Load(#BALLAS1)" & vbNewLine & _
                            "038B: load_requested_models" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_ATTACKINGPED01" & vbNewLine & _
                            "wait 100 ms" & vbNewLine & _
                            "if" & vbNewLine & _
                            "   00EC:   actor $PLAYER_ACTOR sphere 0 near_point 1643.30615 -1064.23633 radius 60.0 60.0" & vbNewLine & _
                            "else_jump @TUT_ATTACKINGPED01" & vbNewLine & _
                            "Actor.Create(1@, CivFemale, #BALLAS1, 1643.30615, -1064.23633, 22.89190)" & vbNewLine & _
                            "05E2: AS_actor 1@ kill_actor $PLAYER_ACTOR " & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93: end_custom_thread"
        ' Same order as the other templates: the text is set first, then selected and copied, so
        ' the clipboard holds exactly this script.
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' The script has two loops. The first waits 100 ms at a time until Player.Defined holds
        ' and then jumps to the second. The second tests the cheat every 100 ms and, on success,
        ' applies the health change and jumps back, so it keeps repeating for as long as the
        ' thread runs.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'MYCHEAT'" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_CHEAT_DEF" & vbNewLine & _
                            "wait 100 ms" & vbNewLine & _
                            "if" & vbNewLine & _
                            "   Player.Defined($PLAYER_CHAR)" & vbNewLine & _
                            "else_jump @TUT_CHEAT_DEF" & vbNewLine & _
                            "jump @TUT_CHEAT" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_CHEAT" & vbNewLine & _
                            "wait 100 ms" & vbNewLine & _
                            "if" & vbNewLine & _
                            "   0ADC: test_cheat 'mycheat'" & vbNewLine & _
                            "else_jump @TUT_CHEAT" & vbNewLine & _
                            "055E: set_player $PLAYER_CHAR max_health += 100" & vbNewLine & _
                            "jump @TUT_CHEAT" & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93: end_custom_thread"
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub

    Private Sub SCRIPT1_Click(sender As Object, e As EventArgs) Handles SCRIPT1.Click
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' After waiting in 100 ms steps until the player is defined, the script waits 5000 ms,
        ' applies the money change once and reaches its closing line. The TUT_MONEY block is not
        ' jumped back to, so there is no repeat.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'MONEY'" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_MONEY_DEF" & vbNewLine & _
                            "wait 100 ms" & vbNewLine & _
                            "if" & vbNewLine & _
                            "   Player.Defined($PLAYER_CHAR)" & vbNewLine & _
                            "else_jump @TUT_MONEY_DEF" & vbNewLine & _
                            "jump @TUT_MONEY" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_MONEY" & vbNewLine & _
                            "wait 5000 ms" & vbNewLine & _
                            "0109: player $PLAYER_CHAR money += 75000" & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93: end_csutom_thread"
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub

    Private Sub SCRIPT2_Click(sender As Object, e As EventArgs) Handles SCRIPT2.Click
        My.Computer.Audio.Play(My.Resources.click_one, AudioPlayMode.Background)
        ' The script loads the model and waits 5000 ms once. It then creates the car in variable
        ' 2@ and sets that same variable's angle, so both lines must use the same variable.
        RichTextBox1.Text = "{$CLEO .cs}" & vbNewLine & _
                            " " & vbNewLine & _
                            "0000: NOP" & vbNewLine & _
                            " " & vbNewLine & _
                            "03A4: name_thread 'CAR'" & vbNewLine & _
                            " " & vbNewLine & _
                            "Model.Load(#ELEGY)" & vbNewLine & _
                            "038B: load_requested_models" & vbNewLine & _
                            " " & vbNewLine & _
                            ":TUT_CAR" & vbNewLine & _
                            "wait 5000 ms" & vbNewLine & _
                            "Car.Create(2@, #ELEGY, 2489.3518 -1682.0698 12.8529)" & vbNewLine & _
                            "Car.Angle(2@) = 271.1466" & vbNewLine & _
                            " " & vbNewLine & _
                            "0A93: end_custom_thread"
        ' Copying the full selection means the clipboard receives the whole template, including
        ' the leading header line and the trailing blank-looking lines.
        RichTextBox1.SelectAll()
        RichTextBox1.Copy()
        ' Uses MessageBoxIcon.None, matching the other template buttons, so the box shows no icon.
        MessageBox.Show("Script copied", "CLEO SCRIPT GENERATOR", MessageBoxButtons.OK, MessageBoxIcon.None)
    End Sub
End Class
