' Handles the main window's lifecycle and the small controls around the embedded web2 browser.
' Closing first cancels any timed exit and stops all jobs, then asks for confirmation; a Yes saves
' two text boxes and the registry settings, deletes work files and ends the process after a short
' wait. The menu items build game-page addresses from the server part of web2_Go_url and hand them
' to the Go button handler, which records and navigates. Two helpers cut the number after
' "newdid=" out of a string or out of the current village link, both through fix_number, and
' _pwait is the shared wait that keeps the window pumping messages.
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Name of a file in C:\trav_save that is deleted when exit is confirmed.
    ''' </summary>
    Public ch As String

    ''' <summary>
    ''' Declaring the controls WithEvents is what lets the Handles clauses below bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ID_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Delay_in_PWait___dont_save As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents exit_counter As System.Windows.Forms.Label
    Friend WithEvents exit_msg As System.Windows.Forms.TextBox
    Friend WithEvents exit_timer As System.Windows.Forms.Timer
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents jashn_list As System.Windows.Forms.CheckedListBox
    Friend WithEvents ahangari_check As System.Windows.Forms.CheckBox
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Last_KK1 As System.Windows.Forms.TextBox
    Friend WithEvents Last_KK_ALL As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8_dont_save As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents web2_cur_url As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents منوهایکمکیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents قهرمانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents منابعToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ساختمانهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ماجراجوئیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تنظیمتمبازیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نمایشلاگوبToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents عمارتقهرمانToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents web2_Go_url As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents gharat_check As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents del_stop As System.Windows.Forms.Button
    Friend WithEvents del_start As System.Windows.Forms.Button
    Friend WithEvents del_check As System.Windows.Forms.CheckBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents del_az As System.Windows.Forms.TextBox
    Friend WithEvents del_ta As System.Windows.Forms.TextBox
    Friend WithEvents check_Update As System.Windows.Forms.Button

    ''' <summary>
    ''' Every time the window is activated it jumps back to TabPage1, so a tab chosen before
    ''' switching away is not kept.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        On Error Resume Next
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' The start of "newdid=" is found in a lower-cased copy, but the cut is taken from the
    ''' original text. For "x?newdid=123", InStr gives 3, a becomes 10, and Mid(s, 9, 4) yields
    ''' "=123". The cut always runs to the end of the string; text without the marker gives Nothing.
    ''' </summary>
    Private Function find_newdid_in_string(ByVal s As String) As String
        On Error Resume Next
        Dim a As Integer = 0
        Dim t As String = s.ToLower
        a = InStr(t, "newdid=")
        If a = 0 Then Exit Function
        a = a + 7
        t = s
        t = Mid(t, a - 1, t.Length - a + 2)
        ' fix_number keeps only the digits, so "=123" becomes "123".
        t = fix_number(t)
        ' A one-digit id such as "newdid=7" fails this test too, and the function then returns
        ' Nothing.
        If t.Length > 1 Then find_newdid_in_string = t
    End Function

    ''' <summary>
    ''' Uses the same cut as find_newdid_in_string, but on the href of the "currentVillage" element,
    ''' and it writes the id to ID_1 instead of returning it. The return value is always Nothing.
    ''' </summary>
    Private Function find_active_did(ByVal web As WebBrowser) As String
        On Error Resume Next
        ' If the element is missing, this line fails and is skipped, t stays Nothing, the InStr
        ' line fails as well, and a stays 0, so the function exits without touching ID_1.
        Dim t As String = web.Document.GetElementById("currentVillage").GetAttribute("href")
        Dim a As Integer = 0
        a = InStr(t.ToLower, "newdid=")
        If a = 0 Then Exit Function
        a = a + 7
        t = Mid(t, a - 1, t.Length - a + 2)
        t = fix_number(t)
        If t.Length > 1 Then ID_1.Text = t
    End Function

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next

        ' These steps run before the question, so the timer and all jobs are already stopped even
        ' when the user answers No.
        Form2.Hide()
        Button20_Click(sender, e)
        Button24_Click(sender, e)
        Dim ds As DialogResult
        ' The last argument makes No the default button, so pressing Enter keeps the program open.
        ds = MessageBox.Show("آیا میخواهید از برنامه خارج شوید ؟", "لطفا پاسخ دهید", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ds = Windows.Forms.DialogResult.Yes Then
            Me.Hide()
            ' _pwait adds this box's value to its wait, so zeroing it first makes the final wait
            ' exactly 3 seconds.
            Delay_in_PWait___dont_save.Text = 0
            Windows.Forms.Application.DoEvents()
            ' Errors are skipped here, so a missing folder or file does not stop the exit. Saving
            ' still goes on when a write or a Kill fails.
            Save_toText(TextBox18.Text, "C:\Trav_save\niro2.txt")
            Save_toText(TextBox17.Text, "C:\Trav_save\niro1.txt")
            Kill("C:\trav_save\" & ch)
            Kill("C:\trav_save\rr.mmx")
            Kill("C:\trav_save\ch.msx")
            ' The settings are stored under the product name with "1403" appended, and loading
            ' must use the same key.
            RegistryTools.SaveAllSettings(Application.ProductName & "1403", Me)
            _pwait(3)

            End
        Else
            ' Cancelling the close keeps the form open after No.
            e.Cancel = True
        End If
    End Sub

    Private Sub Form1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        ' The window is set to maximized but kept hidden when its handle is created.
        Me.WindowState = FormWindowState.Maximized
        Me.Visible = False
        Me.Hide()
    End Sub

    Private Sub Button24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Stop all: every running job ends.
        working = False
        ' Only the shared flags and the checkboxes are reset here; run_label "-" shows that
        ' nothing is running.
        runed = False
        majara_running = False
        repeat_all = False
        rep_kar = False
        button5_runing = False
        dar_hale_kar.Checked = False
        CheckBox2.Checked = False
        del_check.Checked = False
        run_label.Text = "-"
    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Cancels the timed exit.
        exit_timer.Stop()
        exit_counter.Text = ""
    End Sub

    Friend Sub Save_toText(ByVal text As String, ByVal path As String)
        ' WriteAllText creates the file or overwrites it, and it throws if the folder does not
        ' exist.
        System.IO.File.WriteAllText(path, text)
    End Sub

    ''' <summary>
    ''' Waits the seconds asked plus the extra seconds typed in Delay_in_PWait___dont_save, keeping the
    ''' window responsive.
    ''' </summary>
    Friend Sub _pwait(ByVal seconds As Double)
        ' Val reads a leading number and gives 0 for text that is not a number. With seconds = 3
        ' and the box holding "2", the loop runs about 5 seconds.
        Dim until As Date = Now.AddSeconds(seconds + Val(Delay_in_PWait___dont_save.Text))
        Do While Now < until
            ' DoEvents lets clicks and timers run during the wait, so a handler such as Stop all
            ' can take effect in the middle of a pause.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' The first run of digits in s, "" where there is none.
    ''' </summary>
    Friend Function fix_number(ByVal s As String) As String
        ' For example, "=123&x=5" gives "123".
        Return System.Text.RegularExpressions.Regex.Match(s, "[0-9]+").Value
    End Function

    Private Sub Label65_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label65.Click
        ' Shows the plan-3 log, and hides it on the next click.
        log_plan3__dont_save.Visible = Not log_plan3__dont_save.Visible
    End Sub

    Private Sub Button90_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button90.Click
        ' Go: web2 goes to the address in web2_Go_url, which is shown and logged.
        On Error Resume Next
        ' The box shows the address that was asked for; navigation is asynchronous, and Button89
        ' later reads the actual address, which may differ after a redirect.
        web2_cur_url.Text = web2_Go_url.Text
        ' The web log grows by one line for each Go.
        TextBox8_dont_save.AppendText(web2_Go_url.Text & vbCrLf)
        web2.Navigate(web2_Go_url.Text)
    End Sub

    Private Sub Button91_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button91.Click
        On Error Resume Next
        web2.GoBack()
    End Sub

    Private Sub Button89_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button89.Click
        On Error Resume Next
        web2_cur_url.Text = web2.Url.ToString
    End Sub

    ''' <summary>
    ''' Goes to a page of the game server, whose scheme and host are those of the address in
    ''' web2_Go_url. Without an address there nothing happens.
    ''' </summary>
    Private Sub go_game_page(ByVal page As String)
        Dim server As Uri = Nothing
        ' Text that is not an absolute address, including an empty box, fails TryCreate and
        ' nothing happens.
        If Not Uri.TryCreate(web2_Go_url.Text, UriKind.Absolute, server) Then Exit Sub
        ' GetLeftPart(Authority) keeps the scheme, host and port but drops the path and query, so
        ' the current page is replaced by the one asked for.
        web2_Go_url.Text = server.GetLeftPart(UriPartial.Authority) & "/" & page
        ' Navigation is done through the Go handler so the address is also shown and logged.
        Button90_Click(Button90, EventArgs.Empty)
    End Sub

    Private Sub قهرمانToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles قهرمانToolStripMenuItem.Click
        go_game_page("hero.php")
    End Sub

    Private Sub منابعToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles منابعToolStripMenuItem.Click
        go_game_page("dorf1.php")
    End Sub

    Private Sub ساختمانهاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ساختمانهاToolStripMenuItem.Click
        go_game_page("dorf2.php")
    End Sub

    Private Sub ماجراجوئیToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ماجراجوئیToolStripMenuItem.Click
        go_game_page("hero_adventure.php")
    End Sub

    Private Sub تنظیمتمبازیToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles تنظیمتمبازیToolStripMenuItem.Click
        go_game_page("options.php")
    End Sub

    Private Sub عمارتقهرمانToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles عمارتقهرمانToolStripMenuItem.Click
        ' The page carries its own query string, which is appended after the server part
        ' unchanged.
        go_game_page("build.php?gid=37")
    End Sub

    Private Sub نمایشلاگوبToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles نمایشلاگوبToolStripMenuItem.Click
        ' Shows the web log, and hides it on the next click.
        TextBox8_dont_save.Visible = Not TextBox8_dont_save.Visible
    End Sub

    Private Sub TabPage9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage9.Click
        TextBox8_dont_save.Visible = False
    End Sub

    Private Sub del_start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles del_start.Click
        del_check.Checked = True
    End Sub

    Private Sub del_stop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles del_stop.Click
        del_check.Checked = False
    End Sub

    Private Sub Button88_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button88.Click
        ahangari_check.Checked = Not ahangari_check.Checked
    End Sub

    Private Sub Button75_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button75.Click
        CheckBox39.Checked = Not CheckBox39.Checked
    End Sub

    Private Sub Button62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button62.Click
        ' Ticks every item of the celebration list.
        For i As Integer = 0 To jashn_list.Items.Count - 1
            jashn_list.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub check_Update_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles check_Update.Click
        MessageBox.Show(update_message(System.Configuration.ConfigurationManager.AppSettings("update_url")))
    End Sub

    ''' <summary>
    ''' What the update check says, from the newest version number read at url.
    ''' </summary>
    Friend Function update_message(ByVal url As String) As String
        Dim newest As Version
        Try
            Using client As New System.Net.WebClient()
                ' Any failure (no update_url setting, network error, empty text, or text that is
                ' not a version with at least major.minor, such as "5") is caught and gives the
                ' failure message.
                newest = New Version(client.DownloadString(url).Trim())
            End Using
        Catch
            Return "بررسی نسخه جدید ممکن نشد."
        End Try
        If newest > My.Application.Info.Version Then Return "نسخه " & newest.ToString() & " منتشر شده است."
        Return "این نسخه، جدیدترین نسخه است."
    End Function

End Class
