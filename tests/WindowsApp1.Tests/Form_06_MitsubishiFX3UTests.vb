''' <summary>Form_06 (FX3U programming port) against the FX3U stand-in on /dev/ttyS83.</summary>
Public Class Form_06_MitsubishiFX3UTests
    Private Const Port As String = "/dev/ttyS95"

    Private Shared Function Opened() As Form_06_MitsubishiFX3U
        Dim f = Global.WindowsApp1.My.MyProject.Forms.Form_06_MitsubishiFX3U
        f.Show()
        If Not f.TabControl1.Visible Then
            f.CmbCOM.SelectedItem = Port
            f.BtnOpenComport.PerformClick()
        End If
        Return f
    End Function

    ''' <summary>Brings the button's tab page to the front and clicks it, as a user does.</summary>
    Private Shared Sub Click(b As Button)
        Dim p As Control = b
        While Not TypeOf p Is TabPage
            p = p.Parent
        End While
        CType(p.Parent, TabControl).SelectedTab = p
        b.PerformClick()
    End Sub

    ''' <summary>Clicks a read button and waits until the reply is decoded (the read count in row 0 changes).</summary>
    Private Shared Sub Read(b As Button, grid As DataGridView)
        Dim before = grid.Rows(0).HeaderCell.Value
        Click(b)
        Assert.True(Ui.PumpUntil(Function() Not Equals(grid.Rows(0).HeaderCell.Value, before), 3000), b.Name)
    End Sub

    <Fact>
    Public Sub OpenAndCloseThePort()
        Ui.Run(Sub()
                   Dim f = Opened()
                   Assert.Equal("9600 7 Even One", String.Join(" ", f.CmbBaud.Text, f.CmbDataBit.Text, f.CmbParity.Text, f.CmbStopBit.Text))
                   Assert.True(f.TabControl1.Visible)
                   f.BtnCloseComport.PerformClick()
                   Assert.False(f.TabControl1.Visible)
                   Ui.Pump(300)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteDOneWordThenReadItBack()
        Ui.Run(Sub()
                   Dim f = Opened()
                   f.RdBtn_FX3USetD_1wordDec.Checked = True
                   f.NmrUD_FX3USetDAddress.Value = 100
                   f.NmrUD_FX3USetDValue1Word.Value = 300
                   Click(f.Btn_FX3USetD)
                   Assert.Equal("E1040C8022C01", f.Txt_send_DD.Text)
                   Ui.Pump(500)
                   f.NmrUD_FX3UReadD_Address.Value = 100
                   Read(f.Btn_FX3UReadD, f.Dgv_FX3UReadD)
                   Assert.Equal("E00040C83C", f.Txt_send_DD.Text)
                   Assert.Equal("300", f.Dgv_FX3UReadD(2, 1).Value)
                   Assert.Equal("D  100", f.Dgv_FX3UReadD(1, 1).Value)
               End Sub)
    End Sub
End Class
