' Shows one printer's USB vendor ID, product ID and iSerial string, and reads or writes whether
' that printer uses the iSerial number. On load, Disp_USBInfomation queries WMI for USB controller
' devices and fills the labels. The Get button reads the setting into the combo box, and the Set
' button writes the combo box choice back. Set stays disabled until the combo box holds a choice,
' and both buttons are disabled while a call to the printer runs.
Option Strict Off
Option Explicit On


Friend Class frmUseSerialNo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row is one vendor/product pair, matched as "VID_xxxx&amp;PID_yyyy" against the second
    ''' part of a device ID.
    ''' </summary>
    Private sUSBProductTbl(,) As String = {{"VID_1343", "PID_0008"}, {"VID_1343", "PID_0009"}, {"VID_1452", "PID_8B01"}, {"VID_1452", "PID_8C01"}}

    ''' <summary>
    ''' "01" and "00" are the reply prefixes, and the two strings are the combo box items that stand
    ''' for them.
    ''' </summary>
    Const SERIAL_USE_VAL As String = "01"
    Const SERIAL_NOT_USE_VAL As String = "00"
    Const SERIAL_USE_STR As String = "Enable"
    Const SERIAL_NOT_USE_STR As String = "Disable"

    Private Sub frmUseSerialNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The order of the items matters: Button_Get_Click selects index 0 for Enable and index 1
        ' for Disable.
        ComboBox_config.Items.Add(SERIAL_USE_STR)
        ComboBox_config.Items.Add(SERIAL_NOT_USE_STR)
        ComboBox_config.DropDownStyle = ComboBoxStyle.DropDownList

        Disp_USBInfomation()
        Button_Set.Enabled = False
    End Sub

    Private Sub Button_Get_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Get.Click

        Dim RetItemData As String
        Dim replyLen As Integer
        ' A buffer of 128 NUL characters, matching the length passed with it.
        RetItemData = New String(Chr(0), 128)

        ' コントロールの待避
        Button_Get.Enabled = False
        Button_Set.Enabled = False

        ' 直接BIOSを叩く
        replyLen = PRINTER_MNT_RD_GetUSBiSerial(RetItemData, 128)

        ' At least two characters are needed to read the prefix; any prefix other than "01"
        ' selects Disable.
        If replyLen > 1 Then
            If Microsoft.VisualBasic.Left(RetItemData, 2) = SERIAL_USE_VAL Then
                ComboBox_config.SelectedIndex = 0
            Else
                ComboBox_config.SelectedIndex = 1
            End If
        Else
            MsgBox("Printer not responding.")
            ComboBox_config.Text = ""
            ComboBox_config.SelectedIndex = -1
        End If

        ' コントロールの再現
        Button_Get.Enabled = True
        ' After a failed read the combo box is cleared, so Set stays disabled.
        If ComboBox_config.Text.Length > 0 Then Button_Set.Enabled = True

    End Sub

    Private Sub Button_set_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Set.Click

        Dim usbbool As Boolean

        ' コントロールの待避
        Button_Get.Enabled = False
        Button_Set.Enabled = False

        ' 直接BIOSを叩く
        If ComboBox_config.SelectedItem = SERIAL_USE_STR Then
            usbbool = True
        Else
            usbbool = False
        End If
        If PRINTER_MNT_WT_SetUSBiSerial(usbbool) = False Then
            MsgBox("Printer not responding.")
        End If

        ' コントロールの再現
        Button_Get.Enabled = True
        Button_Set.Enabled = True
    End Sub

    Private Sub Disp_USBInfomation()

        Dim objWMIService As Object
        Dim records As Object
        Dim rec As Object

        Dim idx1 As Integer
        Dim idx2 As Integer

        Dim str1 As String
        Dim dep() As String
        Dim pnp() As String

        Dim strVenderID As String = ""
        Dim strProductID As String = ""

        Dim find_flag As Integer
        Dim Disp_string As String = ""

        find_flag = 0
        Label_ISerial.Text = ""

        'WMIオブジェクトを取得する
        objWMIService = GetObject("winmgmts:\\.\root\cimv2")
        'select文を実行する
        records = objWMIService.ExecQuery("SELECT * FROM Win32_USBControllerDevice")
        For Each rec In records
            '項目の表示
            str1 = rec.Dependent.ToString()
            ' For Dependent ...DeviceID="USB\\VID_1343&PID_0008\\ABC", the text after =" is split
            ' on double backslashes into "USB", "VID_1343&PID_0008" and ABC followed by a quote.
            idx1 = InStr(str1, "=" & Chr(34))
            str1 = Microsoft.VisualBasic.Right(str1, str1.Length - idx1 - 1)
            pnp = Split(str1, "\\")

            ' A table match is only kept if the next record's fourth & field equals the printer
            ' port name. Otherwise, also for a record with fewer parts or fields, the search
            ' resets and goes on. If the loop ends right after a match, that match is still shown.
            If find_flag = 0 Then

                ' VenderID/ProductID/iSerialNumber まで　判定完了 
                If pnp(0) = "USB" Then
                    ' The table has 8 cells in 2 columns, so the loop runs over rows 0 to 3.
                    For idx2 = 0 To sUSBProductTbl.Length / 2 - 1
                        If pnp(1) = sUSBProductTbl(idx2, 0) & "&" & sUSBProductTbl(idx2, 1) Then
                            ' iSerialNumber 未設定の場合、"no string0"のフォーマットになる
                            dep = Split(pnp(2), "&")
                            ' A third part with four or more & fields is taken as having no
                            ' iSerial string.
                            If dep.Length >= 4 Then
                                Disp_string = "No iSerial number..."
                            Else
                                Disp_string = pnp(2)
                                Disp_string = Replace(Disp_string, Chr(34), "")
                            End If
                            ' Mid from character 5 drops the "VID_" or "PID_" prefix, so
                            ' "VID_1343" becomes "1343".
                            strVenderID = Mid(sUSBProductTbl(idx2, 0), 5, sUSBProductTbl(idx2, 0).Length - 4)
                            strProductID = Mid(sUSBProductTbl(idx2, 1), 5, sUSBProductTbl(idx2, 1).Length - 4)
                            find_flag = 1
                        End If
                    Next idx2
                End If

            ElseIf pnp.Length < 3 Then
                Disp_string = ""
                find_flag = 0
            Else

                pnp(2) = Replace(pnp(2), Chr(34), "")
                dep = Split(pnp(2), "&")

                ' The port name is compared case-insensitively.
                If dep.Length >= 4 AndAlso StrComp(dep(3), GetCvPort.PrinterPortName, CompareMethod.Text) = 0 Then
                    Exit For
                Else
                    Disp_string = ""
                    find_flag = 0
                End If
            End If
        Next

        ' An empty string means no match was kept.
        If Disp_string.Length = 0 Then
            Label_ISerial.Text = " Not found target printer."
            Label_VenderID.Text = ""
            Label_ProductID.Text = ""
        Else
            Label_ISerial.Text = Disp_string
            Label_VenderID.Text = strVenderID
            Label_ProductID.Text = strProductID
        End If

        objWMIService = Nothing
        records = Nothing
        rec = Nothing

        Exit Sub

    End Sub

    Private Sub ComboBox_config_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox_config.SelectedIndexChanged
        ' A choice in the combo box is enough to allow writing it.
        If ComboBox_config.Text.Length > 0 Then Button_Set.Enabled = True
    End Sub

End Class
