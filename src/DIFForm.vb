''' <summary>
''' Runs a 16-bit digital I/O device selected by DevId from a form. Each bit can be set to input or
''' output, an output bit is driven high or low by a pair of buttons, and a timer shows the level of
''' every bit. Bits 0 to 7 and bits 8 to 15 are handled as two separate bytes. Each byte has a
''' direction mask (DIRSETL, DIRSETH) and an output value (OUTDATL, OUTDATH) kept in fields, and
''' every change edits one bit of the matching field and then sends the whole byte. Load zeroes both
''' direction bytes and starts the timer, and each tick reads all 16 bits as one word. Every DLL
''' call that returns nonzero shows a message and closes the device.
''' </summary>
Public Class DIFForm

    '初期表示条件設定
    'グローバル変数のセット
    Public DevId As Short
    ''' <summary>
    ''' Direction masks, one per byte: L covers bits 0 to 7 and H covers bits 8 to 15. The radio
    ''' handlers set a bit for output and clear it for input, then send the full mask, so these
    ''' fields are the only record of the other seven bits in each byte. Both start at zero by
    ''' default and Load zeroes them again.
    ''' </summary>
    Private DIRSETH, DIRSETL As Short
    ''' <summary>
    ''' Last output value written for each byte. A click changes one bit here and writes all eight,
    ''' so every bit that was not clicked keeps the value stored in this field. Both start at 0, and
    ''' Load does not send them to the device.
    ''' </summary>
    Private OUTDATL, OUTDATH As Short
    ''' <summary>
    ''' Gates the INRBn handlers, which do nothing while this is False. Nothing in this class
    ''' assigns it, so it stays False unless other code sets it.
    ''' </summary>
    Public Enaopen As Boolean = False

    'Formの初期設定
    Private Sub DIFForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DevId must be set before the form loads, because the title and every DLL call use it.
        ' Hex gives its value in hexadecimal, so a DevId of 10 shows as "ID=A".
        Me.Text = "TUSB-16DIF ID=" + Hex(DevId)
        ' Hides every output button before the direction bytes are sent, so the panel starts with
        ' no bit shown as an output, matching the zero masks below.
        Call StartPanel()
        '初期化
        DIRSETH = 0
        ' A zero in every bit marks all 16 bits as inputs under the convention the radio handlers
        ' use, where a set bit means output. The low byte is sent first, then the high byte, and
        ' each result is checked separately.
        DIRSETL = 0
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
        ' This call is made whether or not the low-byte call succeeded. On failure it shows the
        ' same message and closes the device.
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If

        'タイマー値はオリジナルデフォルト250msecに設定
        Timer1.Interval = 250
        ' The timer starts after both direction calls, whatever they returned. From here on
        ' Timer1_Tick reads the inputs every 250 ms, about four times a second.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Hides all 16 OUTH/OUTL pairs, 32 buttons in all. The INBOX boxes are not touched here and
    ''' keep the visibility they already have.
    ''' </summary>
    Private Sub StartPanel()
        OUTH0.Visible = False
        OUTL0.Visible = False
        OUTH1.Visible = False
        OUTL1.Visible = False
        OUTH2.Visible = False
        OUTL2.Visible = False
        OUTH3.Visible = False
        OUTL3.Visible = False
        OUTH4.Visible = False
        OUTL4.Visible = False
        OUTH5.Visible = False
        OUTL5.Visible = False
        OUTH6.Visible = False
        OUTL6.Visible = False
        OUTH7.Visible = False
        OUTL7.Visible = False
        OUTH8.Visible = False
        OUTL8.Visible = False
        OUTH9.Visible = False
        OUTL9.Visible = False
        OUTH10.Visible = False
        OUTL10.Visible = False
        OUTH11.Visible = False
        OUTL11.Visible = False
        OUTH12.Visible = False
        OUTL12.Visible = False
        OUTH13.Visible = False
        OUTL13.Visible = False
        OUTH14.Visible = False
        OUTL14.Visible = False
        OUTH15.Visible = False
        OUTL15.Visible = False
    End Sub

    'ビット操作
    'INPUT/OUTPUT選択
    'ビット０
    Private Sub OUTRB0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB0.CheckedChanged
        ' CheckedChanged is raised when the button becomes checked and again when it becomes
        ' unchecked. This handler does not read Checked, so it runs these steps in both cases, and
        ' unlike INRB0 it is not gated by Enaopen. Hidden buttons cannot be clicked by the user,
        ' so showing OUTH0/OUTL0 here is what makes output clicks possible for bit 0.
        OUTH0.Visible = True
        OUTL0.Visible = True
        INBOX0.Visible = False
        ' The bit is shown as low, with red on OUTL. OUTDATL is neither changed nor written here,
        ' so the device keeps whatever value bit 0 last had.
        OUTH0.BackColor = Color.LightGray
        OUTL0.BackColor = Color.Red
        ' Or 1 sets bit 0 and leaves the other direction bits alone. For example, if DIRSETL is 8
        ' (bit 3 already output), the result is 9, and the whole byte 9 is sent.
        DIRSETL = DIRSETL Or 1
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    Private Sub INRB0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB0.CheckedChanged
        ' Only while Enaopen is True. Otherwise a change of this button leaves the panel and
        ' DIRSETL as they were.
        If Enaopen = True Then
            OUTH0.Visible = False
            OUTL0.Visible = False
            INBOX0.Visible = True
            ' And &HFE clears bit 0 and keeps bits 1 to 7, so DIRSETL = 9 becomes 8 and only bit 3
            ' stays an output. The mask also clears any bit above 7, which keeps the value within
            ' one byte.
            DIRSETL = DIRSETL And &HFE
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    'ビット１
    Private Sub INRB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB1.CheckedChanged
        ' Same gate and steps as bit 0. Each INRBn handler clears bit n with the complement of the
        ' mask its OUTRBn partner sets, so the two masks of a pair must match.
        If Enaopen = True Then
            OUTH1.Visible = False
            OUTL1.Visible = False
            INBOX1.Visible = True
            ' &HFD clears only bit 1: DIRSETL = 3 (bits 0 and 1 output) becomes 1.
            DIRSETL = DIRSETL And &HFD
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps as OUTRB0, with mask 2 for bit 1. It also runs on both check and uncheck.
    ''' </summary>
    Private Sub OUTRB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB1.CheckedChanged
        OUTH1.Visible = True
        OUTL1.Visible = True
        INBOX1.Visible = False
        OUTH1.BackColor = Color.LightGray
        OUTL1.BackColor = Color.Red
        ' Or 2 sets bit 1: DIRSETL = 1 becomes 3.
        DIRSETL = DIRSETL Or 2
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット２
    Private Sub INRB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB2.CheckedChanged
        If Enaopen = True Then
            OUTH2.Visible = False
            OUTL2.Visible = False
            INBOX2.Visible = True
            ' &HFB clears bit 2: 7 becomes 3.
            DIRSETL = DIRSETL And &HFB
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB2.CheckedChanged
        OUTH2.Visible = True
        OUTL2.Visible = True
        INBOX2.Visible = False
        OUTH2.BackColor = Color.LightGray
        OUTL2.BackColor = Color.Red
        ' Or 4 sets bit 2: 3 becomes 7.
        DIRSETL = DIRSETL Or 4
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット３
    Private Sub INRB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB3.CheckedChanged
        If Enaopen = True Then
            OUTH3.Visible = False
            OUTL3.Visible = False
            INBOX3.Visible = True
            ' &HF7 clears bit 3: &H0F becomes 7.
            DIRSETL = DIRSETL And &HF7
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB3.CheckedChanged
        OUTH3.Visible = True
        OUTL3.Visible = True
        INBOX3.Visible = False
        OUTH3.BackColor = Color.LightGray
        OUTL3.BackColor = Color.Red
        ' Or 8 sets bit 3: 7 becomes &H0F.
        DIRSETL = DIRSETL Or 8
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット４
    Private Sub INRB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB4.CheckedChanged
        If Enaopen = True Then
            OUTH4.Visible = False
            OUTL4.Visible = False
            INBOX4.Visible = True
            ' &HEF clears bit 4, which has the value 16.
            DIRSETL = DIRSETL And &HEF
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB4.CheckedChanged
        OUTH4.Visible = True
        OUTL4.Visible = True
        INBOX4.Visible = False
        OUTH4.BackColor = Color.LightGray
        OUTL4.BackColor = Color.Red
        ' &H10 is 16, bit 4 of the low byte.
        DIRSETL = DIRSETL Or &H10
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット５
    Private Sub INRB5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB5.CheckedChanged
        If Enaopen = True Then
            OUTH5.Visible = False
            OUTL5.Visible = False
            INBOX5.Visible = True
            ' &HDF clears bit 5, which has the value 32.
            DIRSETL = DIRSETL And &HDF
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB5.CheckedChanged
        OUTH5.Visible = True
        OUTL5.Visible = True
        INBOX5.Visible = False
        OUTH5.BackColor = Color.LightGray
        OUTL5.BackColor = Color.Red
        ' &H20 is 32, bit 5.
        DIRSETL = DIRSETL Or &H20
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット６
    Private Sub INRB6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB6.CheckedChanged
        If Enaopen = True Then
            OUTH6.Visible = False
            OUTL6.Visible = False
            INBOX6.Visible = True
            ' &HBF clears bit 6, which has the value 64.
            DIRSETL = DIRSETL And &HBF
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB6.CheckedChanged
        OUTH6.Visible = True
        OUTL6.Visible = True
        INBOX6.Visible = False
        OUTH6.BackColor = Color.LightGray
        OUTL6.BackColor = Color.Red
        ' &H40 is 64, bit 6.
        DIRSETL = DIRSETL Or &H40
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット７
    Private Sub INRB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB7.CheckedChanged
        If Enaopen = True Then
            OUTH7.Visible = False
            OUTL7.Visible = False
            INBOX7.Visible = True
            ' &H7F clears bit 7, the top bit of the low byte: &HFF becomes &H7F.
            DIRSETL = DIRSETL And &H7F
            If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB7.CheckedChanged
        OUTH7.Visible = True
        OUTL7.Visible = True
        INBOX7.Visible = False
        OUTH7.BackColor = Color.LightGray
        OUTL7.BackColor = Color.Red
        ' &H80 is 128, bit 7. With every low bit set to output, DIRSETL reaches &HFF.
        DIRSETL = DIRSETL Or &H80
        If Tusbdif_Low_Dir(DevId, DIRSETL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット8
    Private Sub INRB8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB8.CheckedChanged
        ' From bit 8 on, the handlers use DIRSETH and Tusbdif_High_Dir. Port bit 8 is bit 0 of the
        ' high byte, so the masks start again at &HFE and 1.
        If Enaopen = True Then
            OUTH8.Visible = False
            OUTL8.Visible = False
            INBOX8.Visible = True
            ' &HFE clears port bit 8 inside the high byte and leaves bits 9 to 15.
            DIRSETH = DIRSETH And &HFE
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB8.CheckedChanged
        OUTH8.Visible = True
        OUTL8.Visible = True
        INBOX8.Visible = False
        OUTH8.BackColor = Color.LightGray
        OUTL8.BackColor = Color.Red
        ' Or 1 sets port bit 8. DIRSETH holds only the high byte, so bit 8 is its value 1 and not
        ' 256.
        DIRSETH = DIRSETH Or 1
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット9
    Private Sub INRB9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB9.CheckedChanged
        If Enaopen = True Then
            OUTH9.Visible = False
            OUTL9.Visible = False
            INBOX9.Visible = True
            ' &HFD clears port bit 9, bit 1 of DIRSETH.
            DIRSETH = DIRSETH And &HFD
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB9.CheckedChanged
        OUTH9.Visible = True
        OUTL9.Visible = True
        INBOX9.Visible = False
        OUTH9.BackColor = Color.LightGray
        OUTL9.BackColor = Color.Red
        ' Or 2 sets port bit 9: DIRSETH = 1 becomes 3.
        DIRSETH = DIRSETH Or 2
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット10
    Private Sub INRB10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB10.CheckedChanged
        If Enaopen = True Then
            OUTH10.Visible = False
            OUTL10.Visible = False
            INBOX10.Visible = True
            ' &HFB clears port bit 10.
            DIRSETH = DIRSETH And &HFB
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB10.CheckedChanged
        OUTH10.Visible = True
        OUTL10.Visible = True
        INBOX10.Visible = False
        OUTH10.BackColor = Color.LightGray
        OUTL10.BackColor = Color.Red
        ' Or 4 sets port bit 10.
        DIRSETH = DIRSETH Or 4
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット11
    Private Sub INRB11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB11.CheckedChanged
        If Enaopen = True Then
            OUTH11.Visible = False
            OUTL11.Visible = False
            INBOX11.Visible = True
            ' &HF7 clears port bit 11.
            DIRSETH = DIRSETH And &HF7
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB11.CheckedChanged
        OUTH11.Visible = True
        OUTL11.Visible = True
        INBOX11.Visible = False
        OUTH11.BackColor = Color.LightGray
        OUTL11.BackColor = Color.Red
        ' Or 8 sets port bit 11.
        DIRSETH = DIRSETH Or 8
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット12
    Private Sub INRB12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB12.CheckedChanged
        If Enaopen = True Then
            OUTH12.Visible = False
            OUTL12.Visible = False
            INBOX12.Visible = True
            ' &HEF clears port bit 12.
            DIRSETH = DIRSETH And &HEF
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB12.CheckedChanged
        OUTH12.Visible = True
        OUTL12.Visible = True
        INBOX12.Visible = False
        OUTH12.BackColor = Color.LightGray
        OUTL12.BackColor = Color.Red
        ' &H10 sets port bit 12, bit 4 of the high byte.
        DIRSETH = DIRSETH Or &H10
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット13
    Private Sub INRB13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB13.CheckedChanged
        If Enaopen = True Then
            OUTH13.Visible = False
            OUTL13.Visible = False
            INBOX13.Visible = True
            ' &HDF clears port bit 13.
            DIRSETH = DIRSETH And &HDF
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB13.CheckedChanged
        OUTH13.Visible = True
        OUTL13.Visible = True
        INBOX13.Visible = False
        OUTH13.BackColor = Color.LightGray
        OUTL13.BackColor = Color.Red
        ' &H20 sets port bit 13.
        DIRSETH = DIRSETH Or &H20
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット14
    Private Sub INRB14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB14.CheckedChanged
        If Enaopen = True Then
            OUTH14.Visible = False
            OUTL14.Visible = False
            INBOX14.Visible = True
            ' &HBF clears port bit 14.
            DIRSETH = DIRSETH And &HBF
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB14.CheckedChanged
        OUTH14.Visible = True
        OUTL14.Visible = True
        INBOX14.Visible = False
        OUTH14.BackColor = Color.LightGray
        OUTL14.BackColor = Color.Red
        ' &H40 sets port bit 14.
        DIRSETH = DIRSETH Or &H40
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット15
    Private Sub INRB15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INRB15.CheckedChanged
        If Enaopen = True Then
            OUTH15.Visible = False
            OUTL15.Visible = False
            INBOX15.Visible = True
            ' &H7F clears port bit 15, the top bit of the high byte.
            DIRSETH = DIRSETH And &H7F
            If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
                MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
                Call Tusbdif_Device_Close(DevId)
            End If
        End If
    End Sub
    Private Sub OUTRB15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTRB15.CheckedChanged
        OUTH15.Visible = True
        OUTL15.Visible = True
        INBOX15.Visible = False
        OUTH15.BackColor = Color.LightGray
        OUTL15.BackColor = Color.Red
        ' &H80 sets port bit 15. With all high bits set to output, DIRSETH reaches &HFF.
        DIRSETH = DIRSETH Or &H80
        If Tusbdif_High_Dir(DevId, DIRSETH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    'ビット0 Out 0 or 1 (ステートが即時反映される)
    Private Sub OUTH0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH0.Click
        'ボタンの色変化
        OUTH0.BackColor = Color.Red
        ' Red marks the level now driven: red on OUTH means high. Each click turns one button of
        ' the pair red and the other gray.
        OUTL0.BackColor = Color.LightGray
        ' Or 1 sets bit 0 only. For example, if OUTDATL is &H80, the byte written is &H81, so bit
        ' 7 stays high.
        OUTDATL = OUTDATL Or 1
        ' The whole low byte is written, not just bit 0, so OUTDATL must hold the wanted level of
        ' all eight low bits.
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL0.Click
        'ボタンの色変化
        OUTH0.BackColor = Color.LightGray
        OUTL0.BackColor = Color.Red
        ' And &HFE clears bit 0: &H81 becomes &H80, and bit 7 stays high.
        OUTDATL = OUTDATL And &HFE
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット1 Out 0 or 1 (ステートが即時反映される)
    Private Sub OUTH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH1.Click
        'ボタンの色変化
        OUTH1.BackColor = Color.Red
        OUTL1.BackColor = Color.LightGray
        ' Or 2 sets bit 1: OUTDATL = 1 becomes 3.
        OUTDATL = OUTDATL Or 2
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL1.Click
        'ボタンの色変化
        OUTH1.BackColor = Color.LightGray
        OUTL1.BackColor = Color.Red
        ' &HFD clears bit 1: 3 becomes 1.
        OUTDATL = OUTDATL And &HFD
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット2 Out 0 or 1 (ステートが即時反映される)
    Private Sub OUTH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH2.Click
        'ボタンの色変化
        OUTH2.BackColor = Color.Red
        OUTL2.BackColor = Color.LightGray
        ' Or 4 sets bit 2.
        OUTDATL = OUTDATL Or 4
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL2.Click
        'ボタンの色変化
        OUTH2.BackColor = Color.LightGray
        OUTL2.BackColor = Color.Red
        ' &HFB clears bit 2.
        OUTDATL = OUTDATL And &HFB
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット3 Out 0 or 1
    Private Sub OUTH3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH3.Click
        'ボタンの色変化
        OUTH3.BackColor = Color.Red
        OUTL3.BackColor = Color.LightGray
        ' Or 8 sets bit 3: 0 becomes 8.
        OUTDATL = OUTDATL Or 8
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL3.Click
        'ボタンの色変化
        OUTH3.BackColor = Color.LightGray
        OUTL3.BackColor = Color.Red
        ' &HF7 clears bit 3.
        OUTDATL = OUTDATL And &HF7
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット4 Out 0 or 1
    Private Sub OUTH4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH4.Click
        'ボタンの色変化
        OUTH4.BackColor = Color.Red
        OUTL4.BackColor = Color.LightGray
        ' &H10 sets bit 4.
        OUTDATL = OUTDATL Or &H10
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL4.Click
        'ボタンの色変化
        OUTH4.BackColor = Color.LightGray
        OUTL4.BackColor = Color.Red
        ' &HEF clears bit 4.
        OUTDATL = OUTDATL And &HEF
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット5 Out 0 or 1
    Private Sub OUTH5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH5.Click
        'ボタンの色変化
        OUTH5.BackColor = Color.Red
        OUTL5.BackColor = Color.LightGray
        ' &H20 sets bit 5.
        OUTDATL = OUTDATL Or &H20
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL5.Click
        'ボタンの色変化
        OUTH5.BackColor = Color.LightGray
        OUTL5.BackColor = Color.Red
        ' &HDF clears bit 5.
        OUTDATL = OUTDATL And &HDF
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    'ビット6 Out 0 or 1
    Private Sub OUTH6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH6.Click
        'ボタンの色変化
        OUTH6.BackColor = Color.Red
        OUTL6.BackColor = Color.LightGray
        ' &H40 sets bit 6.
        OUTDATL = OUTDATL Or &H40
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL6.Click
        'ボタンの色変化
        OUTH6.BackColor = Color.LightGray
        OUTL6.BackColor = Color.Red
        ' &HBF clears bit 6.
        OUTDATL = OUTDATL And &HBF
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット7 Out 0 or 1
    Private Sub OUTH7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH7.Click
        'ボタンの色変化
        OUTH7.BackColor = Color.Red
        OUTL7.BackColor = Color.LightGray
        ' &H80 sets bit 7, the top bit of the low byte.
        OUTDATL = OUTDATL Or &H80
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL7.Click
        'ボタンの色変化
        OUTH7.BackColor = Color.LightGray
        OUTL7.BackColor = Color.Red
        ' &H7F clears bit 7: &HFF becomes &H7F.
        OUTDATL = OUTDATL And &H7F
        If Tusbdif_LowByte_Write(DevId, OUTDATL) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    'ビット8 Out 0 or 1
    Private Sub OUTH8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH8.Click
        'ボタンの色変化
        OUTH8.BackColor = Color.Red
        OUTL8.BackColor = Color.LightGray
        ' OUTDATH holds port bits 8 to 15 as its bits 0 to 7, so Or 1 sets port bit 8. The whole
        ' high byte is written with Tusbdif_HighByte_Write.
        OUTDATH = OUTDATH Or 1
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL8.Click
        'ボタンの色変化
        OUTH8.BackColor = Color.LightGray
        OUTL8.BackColor = Color.Red
        ' &HFE clears port bit 8 and leaves port bits 9 to 15 as stored in OUTDATH.
        OUTDATH = OUTDATH And &HFE
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット9 Out 0 or 1
    Private Sub OUTH9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH9.Click
        'ボタンの色変化
        OUTH9.BackColor = Color.Red
        OUTL9.BackColor = Color.LightGray
        ' Or 2 sets port bit 9: OUTDATH = 1 becomes 3.
        OUTDATH = OUTDATH Or 2
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL9.Click
        'ボタンの色変化
        OUTH9.BackColor = Color.LightGray
        OUTL9.BackColor = Color.Red
        ' &HFD clears port bit 9.
        OUTDATH = OUTDATH And &HFD
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット10 Out 0 or 1
    Private Sub OUTH10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH10.Click
        'ボタンの色変化
        OUTH10.BackColor = Color.Red
        OUTL10.BackColor = Color.LightGray
        ' Or 4 sets port bit 10.
        OUTDATH = OUTDATH Or 4
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL10.Click
        'ボタンの色変化
        OUTH10.BackColor = Color.LightGray
        OUTL10.BackColor = Color.Red
        ' &HFB clears port bit 10.
        OUTDATH = OUTDATH And &HFB
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット11 Out 0 or 1
    Private Sub OUTH11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH11.Click
        'ボタンの色変化
        OUTH11.BackColor = Color.Red
        OUTL11.BackColor = Color.LightGray
        ' Or 8 sets port bit 11.
        OUTDATH = OUTDATH Or 8
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL11.Click
        'ボタンの色変化
        OUTH11.BackColor = Color.LightGray
        OUTL11.BackColor = Color.Red
        ' &HF7 clears port bit 11.
        OUTDATH = OUTDATH And &HF7
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット12 Out 0 or 1
    Private Sub OUTH12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH12.Click
        'ボタンの色変化
        OUTH12.BackColor = Color.Red
        OUTL12.BackColor = Color.LightGray
        ' &H10 sets port bit 12.
        OUTDATH = OUTDATH Or &H10
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL12.Click
        'ボタンの色変化
        OUTH12.BackColor = Color.LightGray
        OUTL12.BackColor = Color.Red
        ' &HEF clears port bit 12.
        OUTDATH = OUTDATH And &HEF
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット13 Out 0 or 1
    Private Sub OUTH13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH13.Click
        'ボタンの色変化
        OUTH13.BackColor = Color.Red
        OUTL13.BackColor = Color.LightGray
        ' &H20 sets port bit 13.
        OUTDATH = OUTDATH Or &H20
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL13.Click
        'ボタンの色変化
        OUTH13.BackColor = Color.LightGray
        OUTL13.BackColor = Color.Red
        ' &HDF clears port bit 13.
        OUTDATH = OUTDATH And &HDF
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub
    'ビット14 Out 0 or 1
    Private Sub OUTH14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH14.Click
        'ボタンの色変化
        OUTH14.BackColor = Color.Red
        OUTL14.BackColor = Color.LightGray
        ' &H40 sets port bit 14.
        OUTDATH = OUTDATH Or &H40
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL14.Click
        'ボタンの色変化
        OUTH14.BackColor = Color.LightGray
        OUTL14.BackColor = Color.Red
        ' &HBF clears port bit 14.
        OUTDATH = OUTDATH And &HBF
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    'ビット15 Out 0 or 1
    Private Sub OUTH15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTH15.Click
        'ボタンの色変化
        OUTH15.BackColor = Color.Red
        OUTL15.BackColor = Color.LightGray
        ' &H80 sets port bit 15, the top bit of the high byte.
        OUTDATH = OUTDATH Or &H80
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    Private Sub OUTL15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTL15.Click
        'ボタンの色変化
        OUTH15.BackColor = Color.LightGray
        OUTL15.BackColor = Color.Red
        ' &H7F clears port bit 15: OUTDATH = &HFF becomes &H7F.
        OUTDATH = OUTDATH And &H7F
        If Tusbdif_HighByte_Write(DevId, OUTDATH) <> 0 Then
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
        End If
    End Sub

    'タイマー処理 (入力の読み取り)
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Filled by Tusbdif_Word_Read with all 16 bits in one value. The masks below take bits 0
        ' to 7 from the low byte and bits 8 to 15 from the high byte.
        Dim htmp As Integer
        ' On failure the timer stops, as the device is closed, and Exit Sub skips the decoding
        ' below, so the boxes keep the values from the last good read.
        If Tusbdif_Word_Read(DevId, htmp) <> 0 Then
            Timer1.Enabled = False
            MsgBox("DLL関数の実行に失敗しました。デバイスをクローズします。")
            Call Tusbdif_Device_Close(DevId)
            Exit Sub
        End If

        'ビットチェック
        If (htmp And &H1) <> 0 Then
            ' Assigning the number 1 or 0 to Text converts it to the string "1" or "0". Every bit
            ' is decoded whatever its direction, and the boxes of output bits are hidden by the
            ' OUTRBn handlers.
            INBOX0.Text = 1
        Else
            INBOX0.Text = 0
        End If
        ' For example, htmp = &H0103 makes INBOX0, INBOX1 and INBOX8 show 1 and every other box
        ' show 0.
        If (htmp And &H2) <> 0 Then
            INBOX1.Text = 1
        Else
            INBOX1.Text = 0
        End If
        If (htmp And &H4) <> 0 Then
            INBOX2.Text = 1
        Else
            INBOX2.Text = 0
        End If
        If (htmp And &H8) <> 0 Then
            INBOX3.Text = 1
        Else
            INBOX3.Text = 0
        End If
        If (htmp And &H10) <> 0 Then
            INBOX4.Text = 1
        Else
            INBOX4.Text = 0
        End If
        If (htmp And &H20) <> 0 Then
            INBOX5.Text = 1
        Else
            INBOX5.Text = 0
        End If
        If (htmp And &H40) <> 0 Then
            INBOX6.Text = 1
        Else
            INBOX6.Text = 0
        End If
        If (htmp And &H80) <> 0 Then
            INBOX7.Text = 1
        Else
            INBOX7.Text = 0
        End If

        'ビットチェック
        If (htmp And &H100) <> 0 Then
            ' &H100 is bit 8, the lowest bit of the high byte, which is bit 0 of DIRSETH and
            ' OUTDATH.
            INBOX8.Text = 1
        Else
            INBOX8.Text = 0
        End If
        If (htmp And &H200) <> 0 Then
            INBOX9.Text = 1
        Else
            INBOX9.Text = 0
        End If
        ' &H400 is bit 10. Each mask has exactly one bit set, so each box depends on one input
        ' line only.
        If (htmp And &H400) <> 0 Then
            INBOX10.Text = 1
        Else
            INBOX10.Text = 0
        End If
        If (htmp And &H800) <> 0 Then
            INBOX11.Text = 1
        Else
            INBOX11.Text = 0
        End If
        If (htmp And &H1000) <> 0 Then
            INBOX12.Text = 1
        Else
            INBOX12.Text = 0
        End If
        If (htmp And &H2000) <> 0 Then
            INBOX13.Text = 1
        Else
            INBOX13.Text = 0
        End If
        If (htmp And &H4000) <> 0 Then
            INBOX14.Text = 1
        Else
            INBOX14.Text = 0
        End If
        ' &H8000 is bit 15. As an unsuffixed hex literal it has the Integer value 32768, so the
        ' test picks out bit 15 of htmp and no other bit.
        If (htmp And &H8000) <> 0 Then
            INBOX15.Text = 1
        Else
            ' After this last box, all 16 boxes hold the levels from this read until the next
            ' tick.
            INBOX15.Text = 0
        End If
    End Sub
End Class
