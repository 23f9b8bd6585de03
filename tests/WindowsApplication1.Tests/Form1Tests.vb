Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports WindowsApplication1

' WinForms wants one thread: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module UI
    ''' <summary>Raises the control's Click as a click of the user does, through its Handles clause.</summary>
    Public Sub Click(ByVal c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub
End Module

Public Class Form1Tests

    <Fact>
    Public Sub MainWindowHoldsItsFourPagesAndTheWorkControlsOnTheFirst()
        Using f As New Form1()
            Assert.Equal(New TabPage() {f.TabPage1, f.TabPage2, f.TabPage6, f.TabPage9}, f.TabControl1.TabPages.Cast(Of TabPage)().ToArray())
            Assert.Same(f.TabPage1, f.Button24.Parent)
            Assert.Same(f.TabPage1, f.GroupBox6.Parent)
            Assert.Same(f.TabPage1, f.StatusStrip2.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub ActivatingTheFormBringsBackTheFirstPage()
        Using f As New Form1()
            f.TabControl1.SelectedTab = f.TabPage9
            GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, New Object() {EventArgs.Empty})
            Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub StopAllEndsEveryRunningJob()
        Using f As New Form1()
            f.working = True : f.runed = True : f.majara_running = True
            f.repeat_all = True : f.rep_kar = True : f.button5_runing = True
            f.dar_hale_kar.Checked = True : f.CheckBox2.Checked = True : f.del_check.Checked = True
            f.run_label.Text = "3"
            Click(f.Button24)
            Assert.False(f.working Or f.runed Or f.majara_running Or f.repeat_all Or f.rep_kar Or f.button5_runing)
            Assert.False(f.dar_hale_kar.Checked Or f.CheckBox2.Checked Or f.del_check.Checked)
            Assert.Equal("-", f.run_label.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveAllSettingsWritesTextAndChecksButSkipsDontSave()
        Dim appName As String = "WindowsApplication1Tests" & Guid.NewGuid().ToString("N")
        Using f As New Form1()
            f.TextBox17.Text = "250"
            f.CheckBox39.Checked = True
            f.TextBox8_dont_save.Text = "web log"
            RegistryTools.SaveAllSettings(appName, f)
        End Using
        Try
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & appName)
                Assert.Equal("250", key.GetValue("TextBox17"))
                Assert.Equal("True", key.GetValue("CheckBox39").ToString())
                Assert.Null(key.GetValue("TextBox8_dont_save"))
            End Using
        Finally
            Registry.CurrentUser.DeleteSubKeyTree("Software\" & appName)
        End Try
    End Sub

    <Fact>
    Public Sub SaveToTextReplacesTheFile()
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            File.WriteAllText(path, "an older and longer text")
            Using f As New Form1()
                f.Save_toText("12", path)
            End Using
            Assert.Equal("12", File.ReadAllText(path))
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub NewdidIsTheVillageIdAfterItsMarkerOrNothing()
        Dim find As MethodInfo = GetType(Form1).GetMethod("find_newdid_in_string", BindingFlags.Instance Or BindingFlags.NonPublic)
        Using f As New Form1()
            Assert.Equal("123", find.Invoke(f, New Object() {"x?NewDid=123&c=5"}))
            Assert.Null(find.Invoke(f, New Object() {"dorf1.php?id=39&c=5"}))
        End Using
    End Sub

    <Fact>
    Public Sub PwaitWaitsTheSecondsAskedPlusTheExtraDelay()
        Using f As New Form1()
            f.Delay_in_PWait___dont_save.Text = "1"
            Dim watch As Stopwatch = Stopwatch.StartNew()
            f._pwait(0.5)
            Assert.True(watch.Elapsed.TotalSeconds >= 1.5, watch.Elapsed.ToString())
        End Using
    End Sub

End Class
