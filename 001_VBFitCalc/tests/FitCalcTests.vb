Imports VB_FitCalc
Imports Xunit

''' <summary>
''' Works the form FitCalc through its controls as a user does. The device is the FIT.DLL
''' stand-in, which answers only on this machine.
''' </summary>
Public Class FitCalcTests

    Private Const SettingFormula As String = "VAddress = 0x300000 + 0x10000 * UnitID + 0x1000 + DeviceID * 128;"

    ''' <summary>
    ''' Show makes the form and its controls visible, and Button.PerformClick raises Click only for
    ''' a button that can be selected, which requires it to be visible and enabled.
    ''' </summary>
    Private Shared Function Start() As FitCalc
        Dim form As New FitCalc()
        form.Show()
        Return form
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested containers as well; if no control has the name, indexing the empty
        ' result throws instead of returning Nothing, so a misspelt name fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Choose(form As Form, name As String, index As Integer)
        DirectCast(Find(form, name), ComboBox).SelectedIndex = index
    End Sub

    Private Shared Sub Press(form As Form, name As String)
        DirectCast(Find(form, name), Button).PerformClick()
    End Sub

    Private Shared Sub OpenLocal(form As Form)
        Find(form, "IP_ADDRESS1").Text = "127"
        Find(form, "IP_ADDRESS2").Text = "0"
        Find(form, "IP_ADDRESS3").Text = "0"
        Find(form, "IP_ADDRESS4").Text = "1"
        Press(form, "IDC_BUTTON_OPEN")
    End Sub

    ''' <summary>Open, Close, Input and Output, in that order.</summary>
    Private Shared Function ButtonsEnabled(form As Form) As Boolean()
        ' The order matters because the tests compare the result with literal arrays such as
        ' {True, False, False, False}, meaning only Open is enabled.
        Return {"IDC_BUTTON_OPEN", "IDC_BUTTON_CLOSE", "IDC_BUTTON_INPUT", "IDC_BUTTON_OUTPUT"}.Select(Function(name) Find(form, name).Enabled).ToArray()
    End Function

    <Fact>
    Public Sub Start_ShowsTheDefaultIpAddressAndFormula()
        Using form = Start()
            Dim octets = {"IP_ADDRESS1", "IP_ADDRESS2", "IP_ADDRESS3", "IP_ADDRESS4"}.Select(Function(name) Find(form, name).Text)
            Assert.Equal("172.17.8.151", String.Join(".", octets))
            ' The default IDs give 0x300000 + 0x10000 * 0 + 0x1000 + 0 * 128 = 0x301000, shown as
            ' hex digits without a prefix.
            Assert.Equal("301000", Find(form, "IDC_EDIT_ADDRESS").Text)
            Assert.Equal(SettingFormula, Find(form, "IDC_EDIT_EXPRESSION").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row holds the indices to select, then the expected hex address and formula. In the
    ''' first row, unit 2 and device 1 give 0x300000 + 0x20000 + 0x1000 + 128 = 0x321080. In the
    ''' area 3, group 10 row, 0x380000 + 16 + 2 * 16 = 0x380030; groups 8 and 10 drop the UnitID
    ''' term.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, 2, 1, "321080", SettingFormula)>
    <InlineData(0, 8, 2, 3, "301180", "VAddress = 0x300000 + 0x1000 + DeviceID * 128;")>
    <InlineData(1, 3, 1, 2, "314100", "VAddress = 0x300000 + 0x10000 * UnitID + 0x4000 + DeviceID * 128;")>
    <InlineData(1, 10, 5, 2, "304100", "VAddress = 0x300000 + 0x4000 + DeviceID * 128;")>
    <InlineData(2, 1, 3, 4, "335200", "VAddress = 0x300000 + 0x10000 * UnitID + 0x5000 + DeviceID * 128;")>
    <InlineData(2, 8, 3, 4, "305200", "VAddress = 0x300000 + 0x5000 + DeviceID * 128;")>
    <InlineData(3, 0, 1, 2, "380120", "VAddress = 0x380000 + 128 + UnitID * 128 + DeviceID * 16;")>
    <InlineData(3, 10, 1, 2, "380030", "VAddress = 0x380000 + 16 + DeviceID * 16;")>
    Public Sub Address_FollowsTheAreaAndTheGroupBranch(area As Integer, group As Integer, unit As Integer, device As Integer, address As String, formula As String)
        Using form = Start()
            Choose(form, "IDC_COMBO_GROUP_ID", group)
            Choose(form, "IDC_COMBO_UNIT_ID", unit)
            Choose(form, "IDC_COMBO_DEVICE_ID", device)
            ' The area is chosen last, so the asserted address reflects all three IDs already in
            ' place.
            Choose(form, "IDC_COMBO_AREA", area)
            Assert.Equal(address, Find(form, "IDC_EDIT_ADDRESS").Text)
            Assert.Equal(formula, Find(form, "IDC_EDIT_EXPRESSION").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Address_WithAnEmptiedIdBox_StaysAsItWas()
        Using form = Start()
            ' With the unit box empty, selecting a new area leaves both the address and the
            ' formula at their defaults rather than computing from a blank ID.
            Find(form, "IDC_COMBO_UNIT_ID").Text = ""
            Choose(form, "IDC_COMBO_AREA", 1)
            Assert.Equal("301000", Find(form, "IDC_EDIT_ADDRESS").Text)
            Assert.Equal(SettingFormula, Find(form, "IDC_EDIT_EXPRESSION").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Open_FailsAtTheDefaultAddressAndSucceedsOnThisMachine()
        Using form = Start()
            Press(form, "IDC_BUTTON_OPEN")
            Assert.Equal("FIT_OPEN:エラー", Find(form, "IDC_EDIT_RET").Text)
            Assert.Equal({True, False, False, False}, ButtonsEnabled(form))

            OpenLocal(form)
            Assert.Equal("FIT_Open：正常終了", Find(form, "IDC_EDIT_RET").Text)
            Assert.Equal({False, True, True, True}, ButtonsEnabled(form))
            ' Closes the handle opened above so it is not left open after the test.
            Press(form, "IDC_BUTTON_CLOSE")
        End Using
    End Sub

    <Fact>
    Public Sub Output_ThenInput_BringsBackTheSixteenBytes()
        Using form = Start()
            ' Unit 2 with device 0 in area 0 puts the address at 0x321000 before opening.
            Choose(form, "IDC_COMBO_UNIT_ID", 2)
            OpenLocal(form)
            Dim data = Enumerable.Range(0, 16).Select(Function(i) Find(form, "IDC_EDIT_DATA" & i)).ToArray()
            ' Value i is 0xF0 - 15 * i, so the values run from F0 through E1 down to 0F; all are
            ' distinct and two digits long, which a shifted or partial read would not reproduce.
            Dim written = Enumerable.Range(0, 16).Select(Function(i) (&HF0 - i * 15).ToString("X2")).ToArray()
            For i = 0 To 15
                data(i).Text = written(i)
            Next
            Press(form, "IDC_BUTTON_OUTPUT")
            Assert.Equal("FIT_Write:正常終了", Find(form, "IDC_EDIT_RET").Text)

            For Each box In data
                ' Emptying the boxes ensures the values asserted below come from the read, not
                ' from what was typed.
                box.Text = ""
            Next
            Press(form, "IDC_BUTTON_INPUT")
            Assert.Equal("FIT_Read:正常終了", Find(form, "IDC_EDIT_RET").Text)
            Assert.Equal(written, data.Select(Function(box) box.Text).ToArray())
            Press(form, "IDC_BUTTON_CLOSE")
        End Using
    End Sub

    <Fact>
    Public Sub Input_PastTheDeviceMemory_ShowsTheErrorAndKeepsTheBoxes()
        Using form = Start()
            OpenLocal(form)
            Find(form, "IDC_EDIT_DATA0").Text = "AB"
            ' Reading 16 bytes from 0x3FFFF8 runs to 0x400007; the read fails with code 2, and
            ' DATA0 keeps "AB", showing the boxes are not overwritten on failure.
            Find(form, "IDC_EDIT_ADDRESS").Text = "3FFFF8"
            Press(form, "IDC_BUTTON_INPUT")
            Assert.Equal("FIT_Read:エラー(2)", Find(form, "IDC_EDIT_RET").Text)
            Assert.Equal("AB", Find(form, "IDC_EDIT_DATA0").Text)
            Press(form, "IDC_BUTTON_CLOSE")
        End Using
    End Sub

    <Fact>
    Public Sub Close_ReportsSuccessAndRestoresTheButtons()
        Using form = Start()
            OpenLocal(form)
            Press(form, "IDC_BUTTON_CLOSE")
            Assert.Equal("FIT_Close:正常終了", Find(form, "IDC_EDIT_RET").Text)
            Assert.Equal({True, False, False, False}, ButtonsEnabled(form))
        End Using
    End Sub

    <Fact>
    Public Sub Exit_AfterOpen_ClosesTheDeviceAndTheForm()
        ' No Using block here, because pressing Exit is expected to dispose the form itself.
        Dim form = Start()
        OpenLocal(form)
        ' Reads the private hHandle field by reflection so the test can reuse the handle after the
        ' form is gone; GetValue returns an Object, which CUShort converts.
        Dim handle = CUShort(GetType(FitCalc).GetField("hHandle", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form))
        Press(form, "IDC_BUTTON_EXIT")
        Assert.True(form.IsDisposed)
        ' The form's handle is no longer open, so closing it again fails.
        Assert.NotEqual(0US, FitDriver.FIT_Close(handle))
    End Sub

End Class
