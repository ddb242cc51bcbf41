''' <summary>
''' Reads and writes 16-byte blocks of a FIT device's memory and works out the start addresses to
''' use. Open turns the four IP boxes into bytes, passes them with a fixed number to
''' FitDriver.FIT_Open, and keeps the returned handle, which Input, Output and Close then pass back
''' to the driver. The buttons' Enabled state records whether a handle is open: Open disables itself
''' and enables the rest, Close reverses this, and closing the form releases the device only while
''' Close is enabled. Whenever a group, unit, device or area selection changes, Calc_Address writes
''' a hex start address and its formula into the address and expression boxes, and Input and Output
''' parse that address box back as hex.
''' </summary>
Public Class FitCalc

    ''' <summary>
    ''' Handle from FIT_Open, shared by the read, write and close handlers; zero means the open
    ''' failed.
    ''' </summary>
    Dim hHandle As UShort

    '***************************************************************************
    '　関数名　：FitCalc_Load
    '　機能　　：[Form起動]イベント
    '　戻り値　：なし
    '　備考  　：なし
    '***************************************************************************
    Private Sub FitCalc_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'IPアドレスデフォルト値設定
        IP_ADDRESS1.Text = "172"
        IP_ADDRESS2.Text = "17"
        IP_ADDRESS3.Text = "8"
        IP_ADDRESS4.Text = "151"

        'アドレス空間／仮想アドレスの初期表示（DeviceID=0:設定情報）
        Call Calc_Address()

    End Sub

    '***************************************************************************
    '　関数名　：IDC_COMBO_GROUP_ID_SelectedIndexChanged
    '　機能　　：アドレス空間を計算
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_COMBO_GROUP_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDC_COMBO_GROUP_ID.SelectedIndexChanged

        ' Each of the four combo handlers reruns Calc_Address, so the address box always reflects
        ' the latest selection of all four combos, not just the one that changed.
        Call Calc_Address()

    End Sub

    '***************************************************************************
    '　関数名　：IDC_COMBO_UNIT_ID_SelectedIndexChanged
    '　機能　　：アドレス空間を計算
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_COMBO_UNIT_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDC_COMBO_UNIT_ID.SelectedIndexChanged

        Call Calc_Address()

    End Sub

    '***************************************************************************
    '　関数名　：IDC_COMBO_DEVICE_ID_SelectedIndexChanged
    '　機能　　：アドレス空間を計算
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_COMBO_DEVICE_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDC_COMBO_DEVICE_ID.SelectedIndexChanged

        Call Calc_Address()

    End Sub

    '***************************************************************************
    '　関数名　：IDC_COMBO_AREA_SelectedIndexChanged
    '　機能　　：アドレス空間を計算
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_COMBO_AREA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles IDC_COMBO_AREA.SelectedIndexChanged

        Call Calc_Address()

    End Sub

    '***************************************************************************
    '　関数名　：IDC_BUTTON_OPEN_Click
    '　機能　　：デバイスをオープンする
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_BUTTON_OPEN_Click(sender As Object, e As EventArgs) Handles IDC_BUTTON_OPEN.Click

        ' Each box is parsed as a decimal byte, so empty or non-numeric text, or a value above
        ' 255, throws before the driver is called.
        Dim bIPAddress() As Byte = New Byte() _
        {Convert.ToByte(IP_ADDRESS1.Text), Convert.ToByte(IP_ADDRESS2.Text), Convert.ToByte(IP_ADDRESS3.Text), Convert.ToByte(IP_ADDRESS4.Text)}

        'FIT装置オープン
        hHandle = FitDriver.FIT_Open(bIPAddress, _
                               20487, _
                               Nothing)
        ' A zero handle counts as failure; the buttons are left as they were, so Open stays
        ' enabled and the I/O buttons stay disabled.
        If (hHandle = 0) Then
            IDC_EDIT_RET.Text = "FIT_OPEN:エラー"
            Exit Sub
        End If

        'デバイスオープン成功
        IDC_EDIT_RET.Text = "FIT_Open：正常終了"
        ' These four states serve as the open flag: FitCalc_FormClosed tests Close's Enabled state
        ' to decide whether the handle still needs closing.
        IDC_BUTTON_OPEN.Enabled = False
        IDC_BUTTON_CLOSE.Enabled = True
        IDC_BUTTON_INPUT.Enabled = True
        IDC_BUTTON_OUTPUT.Enabled = True

    End Sub


    '***************************************************************************
    '　関数名　：IDC_BUTTON_CLOSE_Click
    '　機能　　：デバイスをクローズする
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_BUTTON_CLOSE_Click(sender As Object, e As EventArgs) Handles IDC_BUTTON_CLOSE.Click

        Dim ret As UShort

        'FIT装置クローズ
        ret = FitDriver.FIT_Close(hHandle)
        ' A nonzero result is an error code, shown in hex. The buttons are not reset, so the
        ' device still counts as open and FitCalc_FormClosed will try to close it again.
        If (ret <> 0) Then
            IDC_EDIT_RET.Text = "FIT_Close:エラー(" + ret.ToString("X") + ")"
            Exit Sub
        End If

        'デバイスクローズ成功
        IDC_EDIT_RET.Text = "FIT_Close:正常終了"
        IDC_BUTTON_OPEN.Enabled = True
        IDC_BUTTON_CLOSE.Enabled = False
        IDC_BUTTON_INPUT.Enabled = False
        IDC_BUTTON_OUTPUT.Enabled = False

    End Sub

    '***************************************************************************
    '　関数名　：IDC_BUTTON_EXIT_Click
    '　機能　　：終了ボタン押下処理
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_BUTTON_EXIT_Click(sender As Object, e As EventArgs) Handles IDC_BUTTON_EXIT.Click
        'アプリケーション終了
        Me.Close()
    End Sub

    '***************************************************************************
    '　関数名　：FitCalc_FormClosed
    '　機能　　：[Form終了]イベント
    '　戻り値　：なし
    '　備考  　：クローズされていないデバイスをクローズする
    '***************************************************************************
    Private Sub FitCalc_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Close is enabled only between a successful Open and a successful Close, so the driver is
        ' called only while a handle is held. Its return value is ignored here.
        If (IDC_BUTTON_CLOSE.Enabled) Then
            FitDriver.FIT_Close(hHandle)
        End If
    End Sub

    '***************************************************************************
    '　関数名　：IDC_BUTTON_INPUT_Click
    '　機能　　：メモリを読み込む
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_BUTTON_INPUT_Click(sender As Object, e As EventArgs) Handles IDC_BUTTON_INPUT.Click

        Dim uiAddress As UInteger = 0
        Dim usSize As UShort = 16
        Dim ret As UShort = 0
        ' VB array bounds give indices 0 to 16, so the buffer holds 17 bytes, while usSize passes
        ' 16 as the length and only bytes 0 to 15 are displayed.
        Dim bBuffer(usSize) As Byte

        ' The address box is normally filled by Calc_Address in unprefixed hex, for example
        ' "311100", but it can be edited; text that is not hex throws before the read.
        uiAddress = Convert.ToUInt32(IDC_EDIT_ADDRESS.Text, 16)

        'データ入力
        ret = FitDriver.FIT_Read(hHandle, uiAddress, usSize, bBuffer)
        ' On error, the sixteen data boxes keep whatever they showed before.
        If (ret <> 0) Then
            'エラー
            IDC_EDIT_RET.Text = "FIT_Read:エラー(" + ret.ToString("X") + ")"
            Exit Sub
        End If

        '取得データ表示
        IDC_EDIT_DATA0.Text = String.Format("{0:X2}", bBuffer(0))
        ' X2 always gives two hex digits, for example 10 becomes "0A", so the boxes can be sent
        ' back unchanged through the hex parsing in the Output handler.
        IDC_EDIT_DATA1.Text = String.Format("{0:X2}", bBuffer(1))
        IDC_EDIT_DATA2.Text = String.Format("{0:X2}", bBuffer(2))
        IDC_EDIT_DATA3.Text = String.Format("{0:X2}", bBuffer(3))
        IDC_EDIT_DATA4.Text = String.Format("{0:X2}", bBuffer(4))
        IDC_EDIT_DATA5.Text = String.Format("{0:X2}", bBuffer(5))
        IDC_EDIT_DATA6.Text = String.Format("{0:X2}", bBuffer(6))
        IDC_EDIT_DATA7.Text = String.Format("{0:X2}", bBuffer(7))
        IDC_EDIT_DATA8.Text = String.Format("{0:X2}", bBuffer(8))
        IDC_EDIT_DATA9.Text = String.Format("{0:X2}", bBuffer(9))
        IDC_EDIT_DATA10.Text = String.Format("{0:X2}", bBuffer(10))
        IDC_EDIT_DATA11.Text = String.Format("{0:X2}", bBuffer(11))
        IDC_EDIT_DATA12.Text = String.Format("{0:X2}", bBuffer(12))
        IDC_EDIT_DATA13.Text = String.Format("{0:X2}", bBuffer(13))
        IDC_EDIT_DATA14.Text = String.Format("{0:X2}", bBuffer(14))
        IDC_EDIT_DATA15.Text = String.Format("{0:X2}", bBuffer(15))

        'メモリ読込み成功
        IDC_EDIT_RET.Text = "FIT_Read:正常終了"

    End Sub

    '***************************************************************************
    '　関数名　：IDC_BUTTON_OUTPUT_Click
    '　機能　　：メモリを書き込む
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub IDC_BUTTON_OUTPUT_Click(sender As Object, e As EventArgs) Handles IDC_BUTTON_OUTPUT.Click

        Dim uiAddress As UInteger = 0
        Dim usSize As UShort = 16
        ' As in the Input handler, this buffer has 17 elements; index 16 is never filled and stays
        ' 0.
        Dim bBuffer(usSize) As Byte
        Dim ret As UShort = 0

        'アドレスを取得
        uiAddress = Convert.ToUInt32(IDC_EDIT_ADDRESS.Text, 16)

        'データを取得
        bBuffer(0) = Convert.ToByte(IDC_EDIT_DATA0.Text, 16)
        ' Each box is parsed as hex, for example "0A" gives 10. Text above "FF" or not hex throws,
        ' and any bad box stops the handler before FIT_Write, so the device is never partly
        ' written.
        bBuffer(1) = Convert.ToByte(IDC_EDIT_DATA1.Text, 16)
        bBuffer(2) = Convert.ToByte(IDC_EDIT_DATA2.Text, 16)
        bBuffer(3) = Convert.ToByte(IDC_EDIT_DATA3.Text, 16)
        bBuffer(4) = Convert.ToByte(IDC_EDIT_DATA4.Text, 16)
        bBuffer(5) = Convert.ToByte(IDC_EDIT_DATA5.Text, 16)
        bBuffer(6) = Convert.ToByte(IDC_EDIT_DATA6.Text, 16)
        bBuffer(7) = Convert.ToByte(IDC_EDIT_DATA7.Text, 16)
        bBuffer(8) = Convert.ToByte(IDC_EDIT_DATA8.Text, 16)
        bBuffer(9) = Convert.ToByte(IDC_EDIT_DATA9.Text, 16)
        bBuffer(10) = Convert.ToByte(IDC_EDIT_DATA10.Text, 16)
        bBuffer(11) = Convert.ToByte(IDC_EDIT_DATA11.Text, 16)
        bBuffer(12) = Convert.ToByte(IDC_EDIT_DATA12.Text, 16)
        bBuffer(13) = Convert.ToByte(IDC_EDIT_DATA13.Text, 16)
        bBuffer(14) = Convert.ToByte(IDC_EDIT_DATA14.Text, 16)
        bBuffer(15) = Convert.ToByte(IDC_EDIT_DATA15.Text, 16)

        'データ出力
        ret = FitDriver.FIT_Write(hHandle, uiAddress, usSize, bBuffer)
        ' A nonzero result is the driver's error code, shown in hex; the buttons stay as they are.
        If (ret <> 0) Then
            'エラー
            IDC_EDIT_RET.Text = "FIT_Write:エラー(" + ret.ToString("X") + ")"
            Exit Sub
        End If

        'メモリ書込み成功
        IDC_EDIT_RET.Text = "FIT_Write:正常終了"


    End Sub

    '***************************************************************************
    '　関数名　：Calc_Address
    '　機能　　：アドレスを計算し表示する
    '　戻り値　：なし
    '　備考    ：なし
    '***************************************************************************
    Private Sub Calc_Address()

        ' Builds the start address from the three hex combo values and the area name, then shows
        ' it as unprefixed hex with the matching formula. If the area text matches none of the
        ' four names, the address stays 0 and the formula empty, so the boxes show "0" and a blank
        ' line.
        Dim uiDevGroupID As UInteger = 0
        Dim uiDevUnitID As UInteger = 0
        Dim uiDevDeviceID As UInteger = 0
        Dim uiStartAddrSp As UInteger = 0
        Dim strFormula As String = ""

        'コントロールが初期化されていない場合、処理を行わない
        If (IDC_COMBO_GROUP_ID.Text = "" Or IDC_COMBO_UNIT_ID.Text = "" Or IDC_COMBO_DEVICE_ID.Text = "") Then
            ' At load, and while combos are still unselected, their text can be empty, and parsing
            ' empty text would throw, so the method returns without touching the boxes. Or
            ' evaluates all three tests, which is harmless here.
            Exit Sub
        End If

        'データ取得
        uiDevGroupID = Convert.ToUInt32(IDC_COMBO_GROUP_ID.Text, 16)
        uiDevUnitID = Convert.ToUInt32(IDC_COMBO_UNIT_ID.Text, 16)
        uiDevDeviceID = Convert.ToUInt32(IDC_COMBO_DEVICE_ID.Text, 16)

        '開始アドレス計算
        If (String.Compare(IDC_COMBO_AREA.Text, "設定情報") = 0 _
            ) Then
            ' Groups 8 and &HA leave UnitID out of the address. Example: DeviceID 2 gives &H300000
            ' + &H1000 + 256 = &H301100, whatever unit is selected.
            If (uiDevGroupID = 8 Or uiDevGroupID = &HA) Then
                uiStartAddrSp = &H300000 + &H1000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x1000 + DeviceID * 128;"
            Else
                ' Each unit adds &H10000. Example: UnitID 1 and DeviceID 2 give &H300000 + &H10000
                ' + &H1000 + &H100 = &H311100. The input and output areas below follow the same
                ' layout at offsets &H4000 and &H5000.
                uiStartAddrSp = &H300000 + &H10000 * uiDevUnitID + &H1000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x10000 * UnitID + 0x1000 + DeviceID * 128;"
            End If

        ElseIf (String.Compare(IDC_COMBO_AREA.Text, "基本入力データ") = 0 _
            ) Then
            If (uiDevGroupID = 8 Or uiDevGroupID = &HA) Then
                uiStartAddrSp = &H300000 + &H4000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x4000 + DeviceID * 128;"
            Else
                uiStartAddrSp = &H300000 + &H10000 * uiDevUnitID + &H4000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x10000 * UnitID + 0x4000 + DeviceID * 128;"
            End If

        ElseIf (String.Compare(IDC_COMBO_AREA.Text, "基本出力データ") = 0 _
            ) Then
            If (uiDevGroupID = 8 Or uiDevGroupID = &HA) Then
                uiStartAddrSp = &H300000 + &H5000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x5000 + DeviceID * 128;"
            Else
                uiStartAddrSp = &H300000 + &H10000 * uiDevUnitID + &H5000 + uiDevDeviceID * 128
                strFormula = "VAddress = 0x300000 + 0x10000 * UnitID + 0x5000 + DeviceID * 128;"
            End If

        ElseIf (String.Compare(IDC_COMBO_AREA.Text, "I/Oデータ集中格納領域") = 0 _
            ) Then
            If (uiDevGroupID = 8 Or uiDevGroupID = &HA) Then
                ' This area uses 16 bytes per device instead of 128. Example: DeviceID 2 gives
                ' &H380000 + 16 + 32 = &H380030.
                uiStartAddrSp = &H380000 + 16 + uiDevDeviceID * 16
                strFormula = "VAddress = 0x380000 + 16 + DeviceID * 16;"
            Else
                ' Each unit takes 128 bytes here. Example: UnitID 1 and DeviceID 2 give &H380000 +
                ' 128 + 128 + 32 = &H380120.
                uiStartAddrSp = &H380000 + 128 + uiDevUnitID * 128 + uiDevDeviceID * 16
                strFormula = "VAddress = 0x380000 + 128 + UnitID * 128 + DeviceID * 16;"
            End If

        End If

        'アドレス表示
        IDC_EDIT_ADDRESS.Text = uiStartAddrSp.ToString("X")

        '計算式
        IDC_EDIT_EXPRESSION.Text = strFormula

    End Sub

End Class
