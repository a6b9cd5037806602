''' <summary>
''' Builds a wireless network profile as XML text from the form's controls, saves it to a file and
''' registers it with Windows through "netsh wlan add profile". Button1 builds and saves the
''' profile, and Button4 does the same and then runs netsh on the saved file. Button3 lets the user
''' pick an existing file, whose path lands in file_name, and Button2 imports whatever path
''' file_name holds. The XML is made by interleaving nine fixed fragment controls, first through
''' nineth, with the escaped names and keyword values chosen by the check controls. The file_name
''' text box is the shared hand-off point between saving, picking and importing.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The picked path is stored here so that Button2 imports this file, and right alignment
        ' keeps the file name end of a long path in view.
        file_name.Text = OpenFileDialog1.FileName
        file_name.TextAlign = HorizontalAlignment.Right
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only the profile name and SSID are escaped, so characters such as & or < become entities
        ' (for example "Cafe & Bar" becomes "Cafe &amp; Bar"). The fragment controls must already
        ' hold valid markup, because they are appended in a fixed order.
        xml.Text = first.Text & System.Security.SecurityElement.Escape(profile_name.Text) & second.Text & System.Security.SecurityElement.Escape(ssid.Text) & _
        third.Text
        ' The two checks are independent, so if neither is checked no value is written between
        ' third and fourth.
        If broadcast.Checked = True Then
            xml.Text = xml.Text & "false"
        End If
        If nonbroadcast.Checked = True Then
            xml.Text = xml.Text & "true"
        End If

        xml.Text = xml.Text & fourth.Text

        ' Each remaining choice always writes exactly one keyword, so the fragments four to nine
        ' always get a value between them.
        If connection_mode.Checked = True Then
            xml.Text = xml.Text & "auto"
        Else
            xml.Text = xml.Text & "manual"
        End If
        xml.Text = xml.Text & fifth.Text
        If auto_switch.Checked = True Then
            xml.Text = xml.Text & "true"
        Else
            xml.Text = xml.Text & "false"
        End If

        xml.Text = xml.Text & sixth.Text
        If wpa.Checked = True Then
            xml.Text = xml.Text & "WPA"
        Else
            xml.Text = xml.Text & "WPA2"
        End If

        xml.Text = xml.Text & seventh.Text
        If tkip.Checked = True Then
            xml.Text = xml.Text & "TKIP"
        Else
            xml.Text = xml.Text & "AES"
        End If

        xml.Text = xml.Text & eighth.Text
        If save_login.Checked = True Then
            xml.Text = xml.Text & "true"
        Else
            xml.Text = xml.Text & "false"
        End If
        xml.Text = xml.Text & nineth.Text
        ' The file name uses the raw, unescaped profile name as a relative path.
        SaveTextToFile(xml.Text, profile_name.Text & ".xml", "")
        ' This assumes the file was written to the current directory, and it rebuilds that full
        ' path so the import commands can use it.
        file_name.Text = CurDir() & "\" & profile_name.Text & ".xml"
    End Sub

    ''' <summary>
    ''' Builds the same XML as Button1_Click_1 and then imports it, so a change to the profile
    ''' format must be made in both handlers.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        xml.Text = first.Text & System.Security.SecurityElement.Escape(profile_name.Text) & second.Text & System.Security.SecurityElement.Escape(ssid.Text) & _
        third.Text
        If broadcast.Checked = True Then
            xml.Text = xml.Text & "false"
        End If
        If nonbroadcast.Checked = True Then
            xml.Text = xml.Text & "true"
        End If

        xml.Text = xml.Text & fourth.Text

        If connection_mode.Checked = True Then
            xml.Text = xml.Text & "auto"
        Else
            xml.Text = xml.Text & "manual"
        End If
        xml.Text = xml.Text & fifth.Text
        If auto_switch.Checked = True Then
            xml.Text = xml.Text & "true"
        Else
            xml.Text = xml.Text & "false"
        End If

        xml.Text = xml.Text & sixth.Text
        If wpa.Checked = True Then
            xml.Text = xml.Text & "WPA"
        Else
            xml.Text = xml.Text & "WPA2"
        End If

        xml.Text = xml.Text & seventh.Text
        If tkip.Checked = True Then
            xml.Text = xml.Text & "TKIP"
        Else
            xml.Text = xml.Text & "AES"
        End If

        xml.Text = xml.Text & eighth.Text
        If save_login.Checked = True Then
            xml.Text = xml.Text & "true"
        Else
            xml.Text = xml.Text & "false"
        End If
        xml.Text = xml.Text & nineth.Text
        SaveTextToFile(xml.Text, profile_name.Text & ".xml", "")
        file_name.Text = CurDir() & "\" & profile_name.Text & ".xml"
        ' Quotes are removed from the path before it is wrapped in quotes, so it stays a single
        ' filename argument. With Wait set to False, Shell returns at once and does not report
        ' whether the import succeeded.
        Shell("netsh wlan add profile filename=""" & file_name.Text.Replace("""", "") & """", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The picker starts in the current directory, which is where the two build buttons save
        ' their files.
        OpenFileDialog1.InitialDirectory = CurDir()
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This imports any path that is in file_name, whether it was typed, picked or just saved.
        Shell("netsh wlan add profile filename=""" & file_name.Text.Replace("""", "") & """", AppWinStyle.MinimizedFocus, False, -1)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.wifiservice.example/service.htm")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("http://www.wifiservice.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://www.wifiservice.example")
    End Sub

    ''' <summary>
    ''' Turning off connection_mode clears and disables auto_switch, and turning it on again
    ''' re-enables auto_switch but leaves it unchecked. After any such change, the auto_switch value
    ''' can be written as "true" only while auto-connect is on.
    ''' </summary>
    Private Sub connection_mode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connection_mode.CheckedChanged
        If connection_mode.Checked = True Then
            auto_switch.Enabled = True
        Else
            auto_switch.Checked = False
        End If

        If connection_mode.Checked = False Then
            auto_switch.Enabled = False
        End If
    End Sub

End Class
