' A utility form that hides instead of closing and returns to Form_00_index, whose number_test
' value it reads on each timer tick. TxtBx is filled on Load and used by the array button and the
' timer, so Load must run before either. Its other buttons each do one small job: shift text by
' character code, pack bit arrays into numbers or bytes, write a UTF-8 file, or build long lists
' of numbered text lines in textboxes.
Imports System.IO
Imports System.Text
Public Class Form_String


    ''' <summary>
    ''' Has ten slots, but Load fills only indices 0 to 5; the array button uses 0 to 4 and the
    ''' timer uses 5.
    ''' </summary>
    Dim TxtBx(9) As TextBox
    ''' <summary>
    ''' Amount added to or subtracted from each character code by the encrypt and decrypt buttons.
    ''' </summary>
    Dim EncryptionFactory As Integer = 3
    Dim Lamp_01(9) As Boolean

    Private Sub FormString_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps this instance alive, so its textboxes and chart keep their
        ' contents when the form is shown again.
        e.Cancel = True 'Prevent from closing
        Me.Hide()
        Form_00_index.Show()
    End Sub

    Private Sub FormString_Load(sender As Object, e As EventArgs) Handles Me.Load
        TxtBx(0) = TextBox100
        TxtBx(1) = TextBox101
        TxtBx(2) = TextBox102
        TxtBx(3) = TextBox103
        TxtBx(4) = TextBox104
        TxtBx(5) = TextBox105
    End Sub

    Private Sub Btn_Array_Click(sender As Object, e As EventArgs) Handles Btn_Array.Click
        Try
            ' Only slot 0 is used, as the on/off state behind the button's image.
            If Lamp_01(0) = False Then Lamp_01(0) = True : Btn_Array.Image = PicONN.Image Else Lamp_01(0) = False : Btn_Array.Image = PicOFFF.Image 'On/Off 切換

            Dim Index As Integer
            For Index = 0 To 4 Step 1
                ' For example, number_test 7 gives "7  Hello World 0" in the first box.
                TxtBx(Index).Text = CStr(Form_00_index.number_test) & "  " & "Hello World " & Convert.ToString(Index)
            Next
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Encrypt_Click(sender As Object, e As EventArgs) Handles Btn_Encrypt.Click
        TextBox2.Clear()
        Dim input As String = TextBox1.Text
        For i As Integer = 0 To input.Length - 1
            Dim currentChar As String = Convert.ToString(input.Chars(i))
            ' Shifts each character code up by 3, so "A" (65) becomes "D" (68).
            TextBox2.Text &= Chr(Asc(currentChar) + EncryptionFactory)
        Next
    End Sub
    Private Sub Btn_decrypt_Click(sender As Object, e As EventArgs) Handles Btn_decrypt.Click
        TextBox4.Clear()
        Dim input As String = TextBox3.Text
        For i As Integer = 0 To input.Length - 1
            Dim currentChar As String = Convert.ToString(input.Chars(i))
            ' Reverses the encrypt shift, so "D" turns back into "A".
            TextBox4.Text &= Chr(Asc(currentChar) - EncryptionFactory)
        Next
    End Sub
    ''' <summary>
    ''' Clears the output on press, before the Click handler rebuilds it.
    ''' </summary>
    Private Sub Btn_Encrypt_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Encrypt.MouseDown
        TextBox2.Clear()
    End Sub

    Private Sub Btn_decrypt_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_decrypt.MouseDown
        TextBox4.Clear()
    End Sub

    Private Sub Timer_ReciveNumber_Tick(sender As Object, e As EventArgs) Handles Timer_ReciveNumber.Tick
        ' Adds one chart point per tick, so the chart is a running trend of number_test.
        TxtBx(5).Text = Form_00_index.number_test

        '趨勢圖
        Chart1.Series("Series1").Points.AddY(Form_00_index.number_test)
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'bit array to byte number
        Dim bits() As Boolean = {True, True, True, False, False, False, True, False, True, True}
        Dim num As Integer = 0
        Dim idx As Integer = 0

        For Each bit As Boolean In bits
            ' The first element is bit 0. The set bits are 0, 1, 2, 6, 8 and 9, which gives
            ' 1+2+4+64+256+512 = 839.
            If bit Then num = num Or (1 << idx)
            idx = idx + 1
        Next
        Txt_Dec.Text = num
        ' X2 only sets a minimum of two digits, so 839 shows as "347 ".
        Txt_Hex.Text = String.Format("{0:X2} ", num)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'bit arry convert to byte arry
        Dim bits() As Boolean = {True, True, True, False, False, False, True, False, True, True, False, True, False, True, False, True, False, True, False, True, False, True, False, True}
        ' The VB upper bound is 24/8 = 3, so four bytes exist, and the printing loop reads bytes 0
        ' to 2.
        Dim bytes() As Byte = New Byte(bits.Length / 8) {}
        Dim bIdx As Integer = 0
        Dim cIdx As Byte = 0
        For Each bit As Boolean In bits
            If bit Then bytes(bIdx) = bytes(bIdx) Or (1 << cIdx)
            cIdx = cIdx + 1
            ' After eight bits it moves to the next byte. The first byte, T,T,T,F,F,F,T,F, comes
            ' out as 71 (hex 47).
            If cIdx >= 8 Then cIdx = 0 : bIdx = bIdx + 1
        Next

        For i As Integer = 0 To bits.Length / 8 - 1
            ' Appends without clearing first, so repeated clicks add more hex to the existing
            ' text.
            Txt_BitToByte.Text = Txt_BitToByte.Text & String.Format("{0:X2} ", bytes(i))
        Next

    End Sub

    Private Sub Btn_utf8_Click(sender As Object, e As EventArgs) Handles Btn_utf8.Click
        ' Passing True makes GetPreamble return the UTF-8 byte order mark, so the file starts with
        ' it.
        Dim utf8WithoutBom As New System.Text.UTF8Encoding(True)
        Dim strToWriteOut As String = " 測試 ,This ,Unicode ,string ,has ,2
characters ,outside the ASCII range: 
Pi (Π), and Sigma (Σ)."

        Dim utfBytes() As Byte = utf8WithoutBom.GetBytes(strToWriteOut)
        Dim strFile As String = Format(Now, "yyyy") + Format(Now, "MM") + Format(Now, "dd") + "_" + Format(Now, "HH") + Format(Now, "mm") + Format(Now, "ss") + ".csv"
        ' The relative name lands in the current working directory, and FileMode.Create overwrites
        ' a file with the same second-stamped name.
        strFile = "TCP_FC01_" + strFile
        Dim tFileStream As New System.IO.FileStream(strFile, IO.FileMode.Create)


        ' Notice that we actually write out the byte preamble before
        ' writing our array of bytes:
        Dim byaPreamble() As Byte = utf8WithoutBom.GetPreamble
        tFileStream.Write(byaPreamble, 0, byaPreamble.Length)
        tFileStream.Write(utfBytes, 0, utfBytes.Length)

        tFileStream.Close()

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

    End Sub

    Private Sub Button_String_Click(sender As Object, e As EventArgs) Handles Button_String.Click

        TextBox_string.Clear()
        For i = 0 To 63 Step 1
            For j = 1 To 4 Step 1
                ' Writes 64×4 lines such as Head + "0-1", using "-" and CRLF.
                TextBox_string.Text = TextBox_string.Text + TextBox_Head.Text + CStr(i) + Chr(45) + CStr(j) + Chr(13) + Chr(10)

            Next

        Next

        For i = 1 To 127 Step 1

            ' Then writes 127 lines such as Head + "G 1".
            TextBox_string.Text = TextBox_string.Text + TextBox_Head.Text + Chr(71) + Chr(32) + CStr(i) + Chr(13) + Chr(10)
        Next
    End Sub

    Private Sub Btn_Alarm_String_Click(sender As Object, e As EventArgs) Handles Btn_Alarm_String.Click
        Txt_Alarm_String.Text = ""

        ' Sixteen blocks of sixteen lines: 0–15, 100–115, up to 1500–1515.
        For i = 0 To 1500 Step 100
            For j = 0 To 15 Step 1
                Txt_Alarm_String.Text = Txt_Alarm_String.Text + CStr(i + j) + Chr(13) + Chr(10)
            Next
        Next


    End Sub

    Private Sub Btn_eng_String_Click(sender As Object, e As EventArgs) Handles Btn_eng_String.Click
        For i = 1601 To 2728 Step 1

            ' Each number from 1601 to 2728 gets two lines like str_English(1601 ) = "". The box
            ' is not cleared, so a second click appends.
            Txt_eng_String.Text = Txt_eng_String.Text + "str_English(" + CStr(i) + Chr(32) + Chr(41) + Chr(32) + Chr(61) + Chr(32) + Chr(34) + Chr(34) + Chr(13) + Chr(10)
            Txt_eng_String.Text = Txt_eng_String.Text + "str_Chinese(" + CStr(i) + Chr(32) + Chr(41) + Chr(32) + Chr(61) + Chr(32) + Chr(34) + Chr(34) + Chr(13) + Chr(10)

        Next
    End Sub

    Private Sub S1_01_Click(sender As Object, e As EventArgs) Handles S1_01.Click
        Try
            Txt_SS_String.Text = ""
            Dim begin As Integer
            ' Val reads the leading number and gives 0 for non-numeric text.
            begin = Val(Txt_input.Text)
            Dim array_00(16) As String
            array_00(0) = "00"
            array_00(1) = "01"
            array_00(2) = "02"
            array_00(3) = "03"
            array_00(4) = "04"
            array_00(5) = "05"
            array_00(6) = "06"
            array_00(7) = "07"
            array_00(8) = "08"
            array_00(9) = "09"
            array_00(10) = "10"
            array_00(11) = "11"
            array_00(12) = "12"
            array_00(13) = "13"
            array_00(14) = "14"
            array_00(15) = "15"
            ' Writes 24×16 lines. Starting at 10, they run from "10.00" to "33.15".
            For i = begin To begin + 23 Step 1
                For j = 0 To 15 Step 1
                    Txt_SS_String.Text = Txt_SS_String.Text + i.ToString + "." + array_00(j) + vbNewLine
                Next
            Next
            ' Moves the start ahead by 50 for the next click.
            Txt_input.Text = (begin + 50).ToString
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
