Imports System.IO
Imports WindowsApplication1

Public Class WebPanelTests

    ''' <summary>Shows the form and opens the page, as a user does before clicking on it.</summary>
    Private Shared Function ShownOn(ByVal page As String) As Form1
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        f.TabControl1.SelectedTab = CType(f.TabControl1.TabPages(page), TabPage)
        Return f
    End Function

    <Fact>
    Public Sub Label65TogglesThePlan3Log()
        Using f As Form1 = ShownOn("TabPage2")
            Click(f.Label65)
            Assert.True(f.log_plan3__dont_save.Visible)
            Click(f.Label65)
            Assert.False(f.log_plan3__dont_save.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WebLogShowsOnItsMenuItemAndHidesOnThePage()
        Using f As Form1 = ShownOn("TabPage9")
            Click(f.نمایشلاگوبToolStripMenuItem)
            Assert.True(f.TextBox8_dont_save.Visible)
            Click(f.TabPage9)
            Assert.False(f.TextBox8_dont_save.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GoShowsAndLogsTheAddress()
        Using f As New Form1()
            f.web2_Go_url.Text = "http://ts1.example.org/dorf1.php"
            Click(f.Button90)
            Assert.Equal("http://ts1.example.org/dorf1.php", f.web2_cur_url.Text)
            Assert.Equal("http://ts1.example.org/dorf1.php" & vbCrLf, f.TextBox8_dont_save.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PageItemGoesToThatPageOfTheServerAndDoesNothingWithoutOne()
        Using f As New Form1()
            f.web2_Go_url.Text = "https://ts2.example.org:8080/dorf2.php?newdid=5"
            Click(f.عمارتقهرمانToolStripMenuItem)
            Assert.Equal("https://ts2.example.org:8080/build.php?gid=37", f.web2_Go_url.Text)
            Assert.Equal("https://ts2.example.org:8080/build.php?gid=37", f.web2_cur_url.Text)
            Assert.Contains("https://ts2.example.org:8080/build.php?gid=37", f.TextBox8_dont_save.Text)
        End Using
        Using f As New Form1()
            Click(f.قهرمانToolStripMenuItem)
            Assert.Equal("", f.web2_Go_url.Text)
            Assert.Equal("", f.web2_cur_url.Text)
            Assert.Equal("", f.TextBox8_dont_save.Text)
        End Using
    End Sub

End Class

Public Class WorkButtonTests

    <Fact>
    Public Sub DelStartAndStopTickAndUntickTheRunningBox()
        Using f As New Form1()
            Click(f.del_start)
            Assert.True(f.del_check.Checked)
            Click(f.del_stop)
            Assert.False(f.del_check.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Button88AndButton75ToggleTheirBoxes()
        Using f As New Form1()
            Click(f.Button88)
            Click(f.Button75)
            Assert.True(f.ahangari_check.Checked And f.CheckBox39.Checked)
            Click(f.Button88)
            Click(f.Button75)
            Assert.False(f.ahangari_check.Checked Or f.CheckBox39.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Button62TicksEveryCelebration()
        Using f As New Form1()
            f.jashn_list.Items.AddRange(New Object() {"a", "b", "c"})
            f.jashn_list.SetItemChecked(1, True)
            Click(f.Button62)
            Assert.Equal(3, f.jashn_list.CheckedItems.Count)
        End Using
    End Sub

End Class

Public Class UpdateCheckTests

    <Fact>
    Public Sub ComparesTheVersionReadWithTheRunningOne()
        Dim running As Version = GetType(Form1).Assembly.GetName().Version
        Dim file As String = Path.GetTempFileName()
        Using f As New Form1()
            Try
                System.IO.File.WriteAllText(file, New Version(running.Major, running.Minor + 10, 0, 0).ToString() & vbLf)
                Assert.Equal("نسخه " & New Version(running.Major, running.Minor + 10, 0, 0).ToString() & " منتشر شده است.", f.update_message(file))
                System.IO.File.WriteAllText(file, running.ToString())
                Assert.Equal("این نسخه، جدیدترین نسخه است.", f.update_message(file))
                System.IO.File.WriteAllText(file, "0.9.9.9")
                Assert.Equal("این نسخه، جدیدترین نسخه است.", f.update_message(file))
            Finally
                System.IO.File.Delete(file)
            End Try
            Assert.Equal("بررسی نسخه جدید ممکن نشد.", f.update_message(file))
        End Using
    End Sub

End Class
