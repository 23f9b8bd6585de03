Imports Microsoft.Win32

Public Module RegistryTools

    ''' <summary>
    ''' Writes the Text of every TextBox and ComboBox and the Checked of every CheckBox on the form,
    ''' through all its containers, under HKEY_CURRENT_USER\Software\appName, each under its control's
    ''' Name. A control whose Name contains "dont_save" is not written.
    ''' </summary>
    Public Sub SaveAllSettings(ByVal appName As String, ByVal form As Control)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\" & appName)
            SaveControls(key, form)
        End Using
    End Sub

    Private Sub SaveControls(ByVal key As RegistryKey, ByVal parent As Control)
        For Each c As Control In parent.Controls
            If Not c.Name.Contains("dont_save") Then
                If TypeOf c Is TextBox OrElse TypeOf c Is ComboBox Then
                    key.SetValue(c.Name, c.Text)
                ElseIf TypeOf c Is CheckBox Then
                    key.SetValue(c.Name, CType(c, CheckBox).Checked)
                End If
            End If
            SaveControls(key, c)
        Next
    End Sub

End Module
