/*
 * Drives the dialog through its controls as a user would and checks the text it shows. Start opens
 * a form, Find looks controls up by name, Choose sets a combo index, Press clicks a button and
 * OpenLocal opens the device at 127.0.0.1. The dialog's handle is static and shared by every form,
 * so each test that opens the device closes it again before the form goes away.
 */
using System.Linq;
using System.Windows.Forms;
using VB_FitCalc;
using Xunit;

namespace FitCalc.Tests
{
    /// <summary>
    /// Works the dialog IDD_FITCALC_DIALOG through its controls as a user does. The device is the
    /// FIT.DLL stand-in, which answers only on this machine.
    /// </summary>
    public class IDD_FITCALC_DIALOGTests
    {
        /// <summary>
        /// This is the settings-area formula for groups other than 8 and 10, which is the one the
        /// dialog shows at start.
        /// </summary>
        private const string SettingFormula = "VAddress = 0x300000 + 0x10000 * UnitID + 0x1000 + DeviceID * 128;";

        private static IDD_FITCALC_DIALOG Start()
        {
            var form = new IDD_FITCALC_DIALOG();
            // Show raises Load, which fills the IP boxes and computes the first address. It also
            // makes the controls visible, which PerformClick needs before it will click a button.
            form.Show();
            return form;
        }

        private static Control Find(Form form, string name)
        {
            // Controls are searched in child containers too, and the first match is taken. A name
            // that matches nothing throws here.
            return form.Controls.Find(name, true)[0];
        }

        /// <summary>
        /// Setting SelectedIndex raises SelectedIndexChanged, so each call recomputes the address.
        /// </summary>
        private static void Choose(Form form, string name, int index)
        {
            ((ComboBox)Find(form, name)).SelectedIndex = index;
        }

        private static void Press(Form form, string name)
        {
            ((Button)Find(form, name)).PerformClick();
        }

        private static void OpenLocal(Form form)
        {
            Find(form, "IP_ADDRESS1").Text = "127";
            Find(form, "IP_ADDRESS2").Text = "0";
            Find(form, "IP_ADDRESS3").Text = "0";
            Find(form, "IP_ADDRESS4").Text = "1";
            Press(form, "IDC_BUTTON_OPEN");
        }

        /// <summary>Open, Close, Input and Output, in that order.</summary>
        private static bool[] ButtonsEnabled(Form form)
        {
            // Tests compare this array with an expected array, so this order must stay the same.
            return new[] { "IDC_BUTTON_OPEN", "IDC_BUTTON_CLOSE", "IDC_BUTTON_INPUT", "IDC_BUTTON_OUTPUT" }.Select(name => Find(form, name).Enabled).ToArray();
        }

        [Fact]
        public void Start_ShowsTheDefaultIpAddressAndFormula()
        {
            using (var form = Start())
            {
                var octets = new[] { "IP_ADDRESS1", "IP_ADDRESS2", "IP_ADDRESS3", "IP_ADDRESS4" }.Select(name => Find(form, name).Text);
                Assert.Equal("172.17.8.151", string.Join(".", octets));
                // With group 0, unit 0, device 0 and the first area, the address is 0x300000 +
                // 0x1000 = 0x301000.
                Assert.Equal("301000", Find(form, "IDC_EDIT_ADDRESS").Text);
                Assert.Equal(SettingFormula, Find(form, "IDC_EDIT_EXPRESSION").Text);
            }
        }

        /// <summary>
        /// Arguments are area, group, unit and device indexes. The expected values assume each
        /// index reads as the same hex ID. For example, row three gives 0x300000 + 0x10000 + 0x4000
        /// + 2 * 0x80 = 0x314100.
        /// </summary>
        [Theory]
        [InlineData(0, 0, 2, 1, "321080", SettingFormula)]
        [InlineData(0, 8, 2, 3, "301180", "VAddress = 0x300000 + 0x1000 + DeviceID * 128;")]
        [InlineData(1, 3, 1, 2, "314100", "VAddress = 0x300000 + 0x10000 * UnitID + 0x4000 + DeviceID * 128;")]
        [InlineData(1, 10, 5, 2, "304100", "VAddress = 0x300000 + 0x4000 + DeviceID * 128;")]
        [InlineData(2, 1, 3, 4, "335200", "VAddress = 0x300000 + 0x10000 * UnitID + 0x5000 + DeviceID * 128;")]
        [InlineData(2, 8, 3, 4, "305200", "VAddress = 0x300000 + 0x5000 + DeviceID * 128;")]
        [InlineData(3, 0, 1, 2, "380120", "VAddress = 0x380000 + 128 + UnitID * 128 + DeviceID * 16;")]
        [InlineData(3, 10, 1, 2, "380030", "VAddress = 0x380000 + 16 + DeviceID * 16;")]
        public void Address_FollowsTheAreaAndTheGroupBranch(int area, int group, int unit, int device, string address, string formula)
        {
            using (var form = Start())
            {
                Choose(form, "IDC_COMBO_GROUP_ID", group);
                Choose(form, "IDC_COMBO_UNIT_ID", unit);
                Choose(form, "IDC_COMBO_DEVICE_ID", device);
                // Area is chosen last, so the final recompute sees all four combo values.
                Choose(form, "IDC_COMBO_AREA", area);
                Assert.Equal(address, Find(form, "IDC_EDIT_ADDRESS").Text);
                Assert.Equal(formula, Find(form, "IDC_EDIT_EXPRESSION").Text);
            }
        }

        [Fact]
        public void Open_FailsAtTheDefaultAddressAndSucceedsOnThisMachine()
        {
            using (var form = Start())
            {
                Press(form, "IDC_BUTTON_OPEN");
                Assert.Equal("FIT_Open:エラー", Find(form, "IDC_EDIT_RET").Text);
                Assert.Equal(new[] { true, false, false, false }, ButtonsEnabled(form));

                // The failed open left Open enabled, so it can be pressed again.
                OpenLocal(form);
                Assert.Equal("FIT_Open:正常終了", Find(form, "IDC_EDIT_RET").Text);
                Assert.Equal(new[] { false, true, true, true }, ButtonsEnabled(form));
                Press(form, "IDC_BUTTON_CLOSE");
            }
        }

        [Fact]
        public void Output_ThenInput_BringsBackTheSixteenBytes()
        {
            using (var form = Start())
            {
                // Unit 2 makes the address 0x300000 + 0x20000 + 0x1000 = 0x321000. Output and
                // Input both read it from the address box.
                Choose(form, "IDC_COMBO_UNIT_ID", 2);
                OpenLocal(form);
                var data = Enumerable.Range(0, 16).Select(i => Find(form, "IDC_EDIT_DATA" + i)).ToArray();
                // These values run from F0 down by 15 to 0F, so each one is two hex digits and no
                // two are alike.
                var written = Enumerable.Range(0, 16).Select(i => (0xF0 - i * 15).ToString("X2")).ToArray();
                for (int i = 0; i < 16; i++)
                {
                    data[i].Text = written[i];
                }
                Press(form, "IDC_BUTTON_OUTPUT");
                Assert.Equal("FIT_Write:正常終了", Find(form, "IDC_EDIT_RET").Text);

                // The boxes are emptied so that any text found after Input came from the read.
                foreach (var box in data)
                {
                    box.Text = "";
                }
                Press(form, "IDC_BUTTON_INPUT");
                Assert.Equal("FIT_Read:正常終了", Find(form, "IDC_EDIT_RET").Text);
                Assert.Equal(written, data.Select(box => box.Text).ToArray());
                Press(form, "IDC_BUTTON_CLOSE");
            }
        }

        [Fact]
        public void Input_PastTheDeviceMemory_ShowsTheErrorAndKeepsTheBoxes()
        {
            using (var form = Start())
            {
                OpenLocal(form);
                Find(form, "IDC_EDIT_DATA0").Text = "AB";
                // A 16-byte read from here spans 0x3FFFF8 through 0x400007.
                Find(form, "IDC_EDIT_ADDRESS").Text = "3FFFF8";
                Press(form, "IDC_BUTTON_INPUT");
                // The dialog prints the return code in hex after the error text.
                Assert.Equal("FIT_Read:エラー(2)", Find(form, "IDC_EDIT_RET").Text);
                Assert.Equal("AB", Find(form, "IDC_EDIT_DATA0").Text);
                Press(form, "IDC_BUTTON_CLOSE");
            }
        }

        [Fact]
        public void Close_ReportsSuccessAndRestoresTheButtons()
        {
            using (var form = Start())
            {
                OpenLocal(form);
                Press(form, "IDC_BUTTON_CLOSE");
                Assert.Equal("FIT_Close:正常終了", Find(form, "IDC_EDIT_RET").Text);
                Assert.Equal(new[] { true, false, false, false }, ButtonsEnabled(form));
            }
        }

        [Fact]
        public void Exit_AfterOpen_ClosesTheDeviceAndTheForm()
        {
            // There is no using here, because Exit closes the shown form and that disposes it.
            // FormClosed then closes the device, since Close is still enabled.
            var form = Start();
            OpenLocal(form);
            Press(form, "IDC_BUTTON_EXIT");
            Assert.True(form.IsDisposed);
            // The dialog's handle is no longer open, so closing it again fails.
            Assert.NotEqual(0, FitDriver.FIT_Close(IDD_FITCALC_DIALOG.hHandle));
        }
    }
}
