''' <summary>
''' Runs a shell command typed into Txt_CMD_send, or one of many fixed Windows tool names, through a
''' hidden cmd.exe and shows what the command prints. Each shortcut button handler writes a command
''' into Txt_CMD_send and then calls Btn_only_CMD_Click, so that text box is the shared state
''' linking the shortcuts to the runner, and each shortcut overwrites it. Btn_only_CMD_Click starts
''' the process, awaits its standard output and error, and writes both to Txt_CMD_receive. Closing
''' the form only hides it and brings Form_00_index back. TabControl1_DrawItem paints the tab
''' headers itself and rotates their labels when the tabs sit on the left or right.
''' </summary>
Public Class Form_12_Windows_tools

    Private Sub Form_12_Windows_tool_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Because the close is cancelled and the form is only hidden, this instance keeps its typed
    ''' command and last output and can be shown again from the index form.
    ''' </summary>
    Private Sub Form_12_Windows_tools_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True ' 取消關閉動作
        Me.Hide()
        Form_00_index.Show()
    End Sub
#Region "執行"
    ''' <summary>
    ''' This is an Async Sub with no returned Task. When the shortcut handlers call it directly,
    ''' control returns to them at the first Await, so their handlers finish while the command's
    ''' output is still being read.
    ''' </summary>
    Private Async Sub Btn_only_CMD_Click(sender As Object, e As EventArgs) Handles Btn_only_CMD.Click
        Try
            '建立一個 ProcessStartInfo 實例，並設定要執行的檔案名稱與參數
            Gp_funtion.Enabled = False
            Dim command As String = Me.Txt_CMD_send.Text
            ' The text goes to cmd unchanged after "/c", which runs it once and exits. For
            ' example, "control.exe system" becomes the argument string "/c control.exe system",
            ' and cmd operators such as & or | in the typed text are interpreted by cmd.
            Dim ps As New ProcessStartInfo("cmd.exe", "/c " & command)
            ps.RedirectStandardOutput = True ' 將命令輸出重定向到 Process 實例中
            ps.RedirectStandardError = True
            ' Redirecting standard output and error requires UseShellExecute to be False; with
            ' True, Start throws an InvalidOperationException.
            ps.UseShellExecute = False
            ps.CreateNoWindow = True ' 隱藏命令視窗
            '建立一個 Process 實例，並設定其相關屬性
            Dim proc As New Process With {
        .StartInfo = ps
    }
            proc.Start()
            ' The group is enabled again as soon as Start returns, before any output is read.
            ' Another command can therefore start while this one still runs, and whichever
            ' finishes later writes Txt_CMD_receive last.
            Gp_funtion.Enabled = True
            ' The output and the error (e.g. a command cmd cannot find) show in Txt_CMD_receive
            ' once the command closes its output.
            Dim output As Task(Of String) = proc.StandardOutput.ReadToEndAsync()
            ' Standard output is already being read as a task while standard error is awaited, so
            ' both pipes drain at the same time. Reading one to its end before starting the other
            ' could stall a child that fills the unread pipe.
            Dim errors As String = Await proc.StandardError.ReadToEndAsync()
            ' The result is the command, " : ", then all standard output followed by all standard
            ' error. If "calc" prints nothing, the box reads just "calc : ".
            Txt_CMD_receive.Text = command & " : " & Await output & errors
            ' Dispose releases the Process object's resources after both streams have been read to
            ' their end; it does not stop the child process.
            proc.Dispose()
        Catch ex As Exception
            ' Only failures to start cmd.exe itself land here.
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_only_CMD_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_only_CMD.MouseDown

    End Sub
#End Region
    ''' <summary>
    ''' Like every shortcut below, this replaces whatever the user typed in Txt_CMD_send with a
    ''' fixed command and reuses the runner with this button's sender and arguments. The command
    ''' therefore stays visible in the box and prefixes the result.
    ''' </summary>
    Private Sub Btn_explorer_Click(sender As Object, e As EventArgs) Handles Btn_explorer.Click
        Txt_CMD_send.Text = "explorer"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_notepad_Click(sender As Object, e As EventArgs) Handles Btn_notepad.Click
        Txt_CMD_send.Text = "notepad"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_compmgmt_Click(sender As Object, e As EventArgs) Handles Btn_compmgmt.Click
        Txt_CMD_send.Text = "compmgmt"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_charmap_Click(sender As Object, e As EventArgs) Handles Btn_charmap.Click
        Txt_CMD_send.Text = "charmap"
        Btn_only_CMD_Click(sender, e)
    End Sub
    Private Sub Btn_calc_Click(sender As Object, e As EventArgs) Handles Btn_calc.Click
        Txt_CMD_send.Text = "calc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_winver_Click(sender As Object, e As EventArgs) Handles Btn_winver.Click
        Txt_CMD_send.Text = "winver"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_taskmgr_Click(sender As Object, e As EventArgs) Handles Btn_taskmgr.Click
        Txt_CMD_send.Text = "taskmgr"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_write_Click(sender As Object, e As EventArgs) Handles Btn_write.Click
        Txt_CMD_send.Text = "write"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_mspaint_Click(sender As Object, e As EventArgs) Handles Btn_mspaint.Click
        Txt_CMD_send.Text = "mspaint"
        Btn_only_CMD_Click(sender, e)
    End Sub
    Private Sub Btn_mmc_Click(sender As Object, e As EventArgs) Handles Btn_mmc.Click
        Txt_CMD_send.Text = "mmc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_wmimgmt_msc_Click(sender As Object, e As EventArgs) Handles Btn_wmimgmt_msc.Click
        Txt_CMD_send.Text = "wmimgmt"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_osk_Click(sender As Object, e As EventArgs) Handles Btn_osk.Click
        Txt_CMD_send.Text = "osk"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_control_Click(sender As Object, e As EventArgs) Handles Btn_control.Click
        Txt_CMD_send.Text = "control"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_msinfo32_Click(sender As Object, e As EventArgs) Handles Btn_msinfo32.Click
        Txt_CMD_send.Text = "msinfo32"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_appwiz_Click(sender As Object, e As EventArgs) Handles Btn_appwiz.Click
        Txt_CMD_send.Text = "appwiz.cpl"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_regedit_Click(sender As Object, e As EventArgs) Handles Btn_regedit.Click
        Txt_CMD_send.Text = "regedit"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_perfmon_Click(sender As Object, e As EventArgs) Handles Btn_perfmon.Click
        Txt_CMD_send.Text = "perfmon"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_eventvwr_Click(sender As Object, e As EventArgs) Handles Btn_eventvwr.Click
        Txt_CMD_send.Text = "eventvwr"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_inetcpl_Click(sender As Object, e As EventArgs) Handles Btn_inetcpl.Click
        Txt_CMD_send.Text = "inetcpl.cpl"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_rstrui_Click(sender As Object, e As EventArgs) Handles Btn_rstrui.Click
        Txt_CMD_send.Text = "rstrui"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_msra_Click(sender As Object, e As EventArgs) Handles Btn_msra.Click
        Txt_CMD_send.Text = "msra"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_wscui_Click(sender As Object, e As EventArgs) Handles Btn_wscui.Click
        Txt_CMD_send.Text = "wscui.cpl"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_services_msc_Click(sender As Object, e As EventArgs) Handles Btn_services_msc.Click
        Txt_CMD_send.Text = "services.msc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_magnify_Click(sender As Object, e As EventArgs) Handles Btn_magnify.Click
        Txt_CMD_send.Text = "magnify"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_diskmgmt_msc_Click(sender As Object, e As EventArgs) Handles Btn_diskmgmt_msc.Click
        Txt_CMD_send.Text = "diskmgmt.msc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_cleanmgr_Click(sender As Object, e As EventArgs) Handles Btn_cleanmgr.Click
        Txt_CMD_send.Text = "cleanmgr"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_narrator_Click(sender As Object, e As EventArgs) Handles Btn_narrator.Click
        Txt_CMD_send.Text = "narrator"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_eudcedit_Click(sender As Object, e As EventArgs) Handles Btn_eudcedit.Click
        Txt_CMD_send.Text = "eudcedit"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_devmgmt_msc_Click(sender As Object, e As EventArgs) Handles Btn_devmgmt_msc.Click
        Txt_CMD_send.Text = "devmgmt.msc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_msconfig_Click(sender As Object, e As EventArgs) Handles Btn_msconfig.Click
        Txt_CMD_send.Text = "msconfig"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_lusrmgr_msc_Click(sender As Object, e As EventArgs) Handles Btn_lusrmgr_msc.Click
        Txt_CMD_send.Text = "lusrmgr.msc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_regedt32_Click(sender As Object, e As EventArgs) Handles Btn_regedt32.Click
        Txt_CMD_send.Text = "regedt32"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_mstsc_Click(sender As Object, e As EventArgs) Handles Btn_mstsc.Click
        Txt_CMD_send.Text = "mstsc"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_mobsync_Click(sender As Object, e As EventArgs) Handles Btn_mobsync.Click
        Txt_CMD_send.Text = "mobsync"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_fsmgmt_Click(sender As Object, e As EventArgs) Handles Btn_fsmgmt.Click
        Txt_CMD_send.Text = "fsmgmt"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_dxdiag_Click(sender As Object, e As EventArgs) Handles Btn_dxdiag.Click
        Txt_CMD_send.Text = "dxdiag"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_Troubleshooting_Click(sender As Object, e As EventArgs) Handles Btn_Troubleshooting.Click
        ' A shortcut command may carry arguments: the whole string, spaces included, is appended
        ' after "/c " and parsed by cmd.
        Txt_CMD_send.Text = "control.exe /name Microsoft.Troubleshooting"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_system_Click(sender As Object, e As EventArgs) Handles Btn_system.Click
        Txt_CMD_send.Text = "control.exe system"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_resmon_Click(sender As Object, e As EventArgs) Handles Btn_resmon.Click
        Txt_CMD_send.Text = "resmon"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_azman_Click(sender As Object, e As EventArgs) Handles Btn_azman.Click
        Txt_CMD_send.Text = "azman"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_comexp_Click(sender As Object, e As EventArgs) Handles Btn_comexp.Click
        Txt_CMD_send.Text = "comexp"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_certmgr_Click(sender As Object, e As EventArgs) Handles Btn_certmgr.Click
        Txt_CMD_send.Text = "certmgr"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_OptionalFeatures_Click(sender As Object, e As EventArgs) Handles Btn_OptionalFeatures.Click
        Txt_CMD_send.Text = "OptionalFeatures"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_TaskSchd_msc_Click(sender As Object, e As EventArgs) Handles Btn_TaskSchd_msc.Click
        Txt_CMD_send.Text = "TaskSchd"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_tpm_Click(sender As Object, e As EventArgs) Handles Btn_tpm.Click
        Txt_CMD_send.Text = "Tpm"
        Btn_only_CMD_Click(sender, e)
    End Sub

    Private Sub Btn_Wf_Click(sender As Object, e As EventArgs) Handles Btn_Wf.Click
        Txt_CMD_send.Text = "Wf"
        Btn_only_CMD_Click(sender, e)
    End Sub


#Region "tab頁設定"
    Private Sub TabControl1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        ' e.Index selects which tab header is being painted. r comes from GetTabRect and is
        ' adjusted below, and the same rectangle is both filled and used to lay out the label.
        Dim tp As TabPage = TabControl1.TabPages(e.Index)
        Dim br As SolidBrush
        Dim sf As StringFormat
        Dim r As Rectangle = TabControl1.GetTabRect(e.Index)

        '設定Brush為LightGray(較淺的灰色)
        br = New SolidBrush(Color.LightGray)
        '設定Brush為Black(黑色)
        Dim tbrush As SolidBrush = New SolidBrush(Color.Black)

        '將文字對齊位置設為中央對齊(置中)
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        '選擇狀態
        If (e.State And DrawItemState.Selected) <> 0 Then
            'Brush顏色設定為Yellow(黃色)
            br.Color = Color.Yellow
            'Brush顏色設定為Black(黑色)
            tbrush.Color = Color.Black
            ' Inflate grows each side by 2 pixels, so a selected 80×20 rectangle at (10,0) becomes
            ' 84×24 at (8,-2), making the yellow fill slightly larger than the gray of unselected
            ' tabs.
            r.Inflate(2, 2)
        End If

        '設定TabControl控制項的Alignment行為為Left(靠左)、Right(靠右)
        If TabControl1.Alignment = TabAlignment.Left Or TabControl1.Alignment = TabAlignment.Right Then
            ' For side tabs the label is drawn rotated: 90 degrees when the tabs are on the right,
            ' and 270 degrees, set just below, when they are on the left.
            Dim angle As Single = 90.0F
            'TabControl控制項的Alignment行為為Left(靠左)時顯示270度
            If TabControl1.Alignment = TabAlignment.Left Then
                angle = 270.0F
            End If
            ' The tab centre uses integer division; a tab at (0,40) sized 24×100 gives a centre of
            ' (12,90).
            Dim cp As New PointF(r.Left + (r.Width \ 2), _
            r.Top + (r.Height \ 2))
            ' Translating before rotating makes the rotation turn about the tab centre rather than
            ' the control's corner.
            g.TranslateTransform(cp.X, cp.Y)
            g.RotateTransform(angle)
            ' In the rotated space, width and height swap and the rectangle is centred on the new
            ' origin. The 24×100 tab becomes a 100×24 rectangle at (-50,-12), which rotates back
            ' onto the original area, so the fill and the centred label land on the tab.
            r = New Rectangle(-(r.Height \ 2), -(r.Width \ 2), _
            r.Height, r.Width)
        End If

        '填滿TabPage的選擇項目
        g.FillRectangle(br, r)
        ' The label is laid out in the possibly rotated coordinates. The transform is cleared
        ' right after so that later drawing on this Graphics is not rotated.
        g.DrawString(tp.Text, e.Font, tbrush, r, sf)
        '重設圖形設定
        g.ResetTransform()

        '釋放GDI+資源
        br.Dispose()
        ' Both brushes and the StringFormat are created anew for each tab painted, so each call
        ' frees its own three objects before returning.
        tbrush.Dispose()
        sf.Dispose()
    End Sub
#End Region

End Class
