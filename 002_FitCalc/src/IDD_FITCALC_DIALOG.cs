/*
 * A dialog for reading and writing 16-byte blocks on a device through FitDriver. Picking group,
 * unit, device and area recomputes a virtual address into the address box. Open stores a handle in
 * hHandle and enables Input, Output and Close. Input and Output read the address box, which the
 * user may edit, and use that handle. Each driver call reports its result in the return-value box.
 */
using System;
using System.Windows.Forms;
using VB_FitCalc;

namespace FitCalc
{
    public partial class IDD_FITCALC_DIALOG : Form
    {
        /// <summary>
        /// Shared with every driver call. It is zero when FIT_Open failed, and a later Open
        /// replaces it.
        /// </summary>
        public static ushort hHandle;    // FIT ハンドル
        public IDD_FITCALC_DIALOG()
        { 
            InitializeComponent();
        }

        private void IDD_FITCALC_DIALOG_Load(object sender, EventArgs e)
        {
            // The IP boxes are prefilled so Open works without typing. Open parses each box as a
            // decimal byte.
            IP_ADDRESS1.Text = "172";
            IP_ADDRESS2.Text = "17";
            IP_ADDRESS3.Text = "8";
            IP_ADDRESS4.Text = "151";

            // Fills the address box at startup from the combo defaults (group 0, unit 0, device 0,
            // 設定情報): 0x300000 + 0x1000 = 301000.
            Calc_Address();
        }

        private void IDC_COMBO_GROUP_ID_SelectedIndexChanged(object sender, EventArgs e)
        {
            Calc_Address();
        }

        private void IDC_COMBO_UNIT_ID_SelectedIndexChanged(object sender, EventArgs e)
        {
            Calc_Address();
        }

        private void IDC_COMBO_DEVICE_ID_SelectedIndexChanged(object sender, EventArgs e)
        {
            Calc_Address();
        }

        private void IDC_COMBO_AREA_SelectedIndexChanged(object sender, EventArgs e)
        {
            Calc_Address();
        }

        private void IDC_BUTTON_OPEN_Click(object sender, EventArgs e)
        {
            byte[] szIpAddress = new byte[4];
            // Convert.ToByte throws on empty text, non-decimal text or values over 255, and
            // nothing here catches it.
            szIpAddress[0] = Convert.ToByte(IP_ADDRESS1.Text);
            szIpAddress[1] = Convert.ToByte(IP_ADDRESS2.Text);
            szIpAddress[2] = Convert.ToByte(IP_ADDRESS3.Text);
            szIpAddress[3] = Convert.ToByte(IP_ADDRESS4.Text);

            hHandle = FitDriver.FIT_Open(szIpAddress, 0x5007, null);

            // A zero handle means failure. The buttons then stay as they were, so Open can be
            // retried.
            if (hHandle == 0)
            {
                IDC_EDIT_RET.Text = "FIT_Open:エラー";
                return;
            }
            IDC_EDIT_RET.Text = "FIT_Open:正常終了";

            // From here on, the enabled state of Close records that a handle is open. FormClosed
            // relies on this.
            IDC_BUTTON_OPEN.Enabled = false;
            IDC_BUTTON_CLOSE.Enabled = true;
            IDC_BUTTON_INPUT.Enabled = true;
            IDC_BUTTON_OUTPUT.Enabled = true;
        }

        private void IDC_BUTTON_CLOSE_Click(object sender, EventArgs e)
        {
            ushort usRet;
            usRet = FitDriver.FIT_Close(hHandle);
            // The buttons revert only on a zero return. On a nonzero code, shown in hex, Close
            // stays enabled for a retry.
            if (usRet != 0)
            {
                IDC_EDIT_RET.Text = "FIT_Close:エラー(" + usRet.ToString("X") + ")";
                return;
            }
            IDC_EDIT_RET.Text = "FIT_Close:正常終了";

            IDC_BUTTON_OPEN.Enabled = true;
            IDC_BUTTON_CLOSE.Enabled = false;
            IDC_BUTTON_INPUT.Enabled = false;
            IDC_BUTTON_OUTPUT.Enabled = false;
        }

        private void IDC_BUTTON_EXIT_Click(object sender, EventArgs e)
        {
            Close();
        }

        // A device still open when the dialog closes, by Exit or otherwise, is closed here.
        private void IDD_FITCALC_DIALOG_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Close is enabled only between a successful Open and a successful Close, so it marks
            // an open handle.
            if (IDC_BUTTON_CLOSE.Enabled)
            {
                FitDriver.FIT_Close(hHandle);
            }
        }

        private void IDC_BUTTON_INPUT_Click(object sender, EventArgs e)
        {
            uint ulVAddress;
            ushort usSize;
            ushort usRet;
            byte[] szReadData = new byte[16];
            
            // Parses the address box as hex, whether Calc_Address filled it or the user edited it.
            // Invalid text throws before any read.
            ulVAddress = Convert.ToUInt32(IDC_EDIT_ADDRESS.Text, 16);

            usSize = 16;

            // The buffer length and usSize must match. The 16 boxes map to offsets +00H to +0FH.
            usRet = FitDriver.FIT_Read(hHandle, ulVAddress, usSize, szReadData);

            // On error the data boxes keep their previous contents.
            if (usRet != 0)
            {
                IDC_EDIT_RET.Text = "FIT_Read:エラー(" + usRet.ToString("X") + ")";
                return;
            }

            // Each byte is shown as two hex digits, the same form Output parses back.
            IDC_EDIT_DATA0.Text = String.Format("{0:X2}", szReadData[0x00]);
            IDC_EDIT_DATA1.Text = String.Format("{0:X2}", szReadData[0x01]);
            IDC_EDIT_DATA2.Text = String.Format("{0:X2}", szReadData[0x02]);
            IDC_EDIT_DATA3.Text = String.Format("{0:X2}", szReadData[0x03]);
            IDC_EDIT_DATA4.Text = String.Format("{0:X2}", szReadData[0x04]);
            IDC_EDIT_DATA5.Text = String.Format("{0:X2}", szReadData[0x05]);
            IDC_EDIT_DATA6.Text = String.Format("{0:X2}", szReadData[0x06]);
            IDC_EDIT_DATA7.Text = String.Format("{0:X2}", szReadData[0x07]);
            IDC_EDIT_DATA8.Text = String.Format("{0:X2}", szReadData[0x08]);
            IDC_EDIT_DATA9.Text = String.Format("{0:X2}", szReadData[0x09]);
            IDC_EDIT_DATA10.Text = String.Format("{0:X2}", szReadData[0x0A]);
            IDC_EDIT_DATA11.Text = String.Format("{0:X2}", szReadData[0x0B]);
            IDC_EDIT_DATA12.Text = String.Format("{0:X2}", szReadData[0x0C]);
            IDC_EDIT_DATA13.Text = String.Format("{0:X2}", szReadData[0x0D]);
            IDC_EDIT_DATA14.Text = String.Format("{0:X2}", szReadData[0x0E]);
            IDC_EDIT_DATA15.Text = String.Format("{0:X2}", szReadData[0x0F]);

            IDC_EDIT_RET.Text = "FIT_Read:正常終了";
        }

        private void IDC_BUTTON_OUTPUT_Click(object sender, EventArgs e)
        {
            uint ulVAddress;
            ushort usSize;
            ushort usRet;
            byte[] szWriteData = new byte[16];
            // Every box is parsed before FIT_Write is called. Each must hold hex from 00 to FF, or
            // the parse throws and nothing is written.
            ulVAddress = Convert.ToUInt32(IDC_EDIT_ADDRESS.Text, 16);
            szWriteData[0x00] = Convert.ToByte(IDC_EDIT_DATA0.Text, 16);
            szWriteData[0x01] = Convert.ToByte(IDC_EDIT_DATA1.Text, 16);
            szWriteData[0x02] = Convert.ToByte(IDC_EDIT_DATA2.Text, 16);
            szWriteData[0x03] = Convert.ToByte(IDC_EDIT_DATA3.Text, 16);
            szWriteData[0x04] = Convert.ToByte(IDC_EDIT_DATA4.Text, 16);
            szWriteData[0x05] = Convert.ToByte(IDC_EDIT_DATA5.Text, 16);
            szWriteData[0x06] = Convert.ToByte(IDC_EDIT_DATA6.Text, 16);
            szWriteData[0x07] = Convert.ToByte(IDC_EDIT_DATA7.Text, 16);
            szWriteData[0x08] = Convert.ToByte(IDC_EDIT_DATA8.Text, 16);
            szWriteData[0x09] = Convert.ToByte(IDC_EDIT_DATA9.Text, 16);
            szWriteData[0x0A] = Convert.ToByte(IDC_EDIT_DATA10.Text, 16);
            szWriteData[0x0B] = Convert.ToByte(IDC_EDIT_DATA11.Text, 16);
            szWriteData[0x0C] = Convert.ToByte(IDC_EDIT_DATA12.Text, 16);
            szWriteData[0x0D] = Convert.ToByte(IDC_EDIT_DATA13.Text, 16);
            szWriteData[0x0E] = Convert.ToByte(IDC_EDIT_DATA14.Text, 16);
            szWriteData[0x0F] = Convert.ToByte(IDC_EDIT_DATA15.Text, 16);

            usSize = 16;

            usRet = FitDriver.FIT_Write(hHandle, ulVAddress, usSize, szWriteData);
            if (usRet != 0)
            {
                IDC_EDIT_RET.Text = "FIT_Write:エラー(" + usRet.ToString("X") + ")";
                return;
            }
            IDC_EDIT_RET.Text = "FIT_Write:正常終了";
        }

        private void Calc_Address()
        {
            uint ulGroupID = 0;
            uint ulUnitID = 0;
            uint ulDeviceID = 0;
            uint ulVAddress = 0;
            string szExpression = null;

            // The combo texts are parsed as hex, so group "A" becomes 10. That is why 10 shares
            // the branch with 8.
            ulGroupID = Convert.ToUInt32(IDC_COMBO_GROUP_ID.Text, 16);
            ulUnitID = Convert.ToUInt32(IDC_COMBO_UNIT_ID.Text, 16);
            ulDeviceID = Convert.ToUInt32(IDC_COMBO_DEVICE_ID.Text, 16);

            // An area text that matches none of the four entries leaves the address 0 and the
            // expression null. The boxes then show "0" and empty text.
            if (String.Compare(IDC_COMBO_AREA.Text, "設定情報") == 0)
            {
                // Groups 8 and 10 drop the UnitID term. Example: group 0, unit 2, device 3 gives
                // 0x300000 + 0x20000 + 0x1000 + 3*0x80 = 0x321180, while group 8 with device 3
                // gives 0x301180.
                if ((ulGroupID == 8) || (ulGroupID == 10))
                {
                    ulVAddress = 0x300000 + 0x0001000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x1000 + DeviceID * 128;";
                }
                else
                {
                    ulVAddress = 0x300000 + 0x0010000 * ulUnitID + 0x0001000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x10000 * UnitID + 0x1000 + DeviceID * 128;";
                }
            }
            else if (String.Compare(IDC_COMBO_AREA.Text, "基本入力データ") == 0)
            {
                if ((ulGroupID == 8) || (ulGroupID == 10))
                {
                    ulVAddress = 0x300000 + 0x0004000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x4000 + DeviceID * 128;";
                }
                else
                {
                    ulVAddress = 0x300000 + 0x0010000 * ulUnitID + 0x0004000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x10000 * UnitID + 0x4000 + DeviceID * 128;";
                }
            }
            else if (String.Compare(IDC_COMBO_AREA.Text, "基本出力データ") == 0)
            {
                if ((ulGroupID == 8) || (ulGroupID == 10))
                {
                    ulVAddress = 0x300000 + 0x0005000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x5000 + DeviceID * 128;";
                }
                else
                {
                    ulVAddress = 0x300000 + 0x0010000 * ulUnitID + 0x0005000 + ulDeviceID * 0x80;
                    szExpression = "VAddress = 0x300000 + 0x10000 * UnitID + 0x5000 + DeviceID * 128;";
                }
            }
            else if (String.Compare(IDC_COMBO_AREA.Text, "I/Oデータ集中格納領域") == 0)
            {
                // This area uses 16-byte strides per device. Example: group 8, device 5 gives
                // 0x380000 + 0x10 + 0x50 = 0x380060. Group 0, unit 1, device 5 gives 0x380000 +
                // 0x80 + 0x80 + 0x50 = 0x380150.
                if ((ulGroupID == 8) || (ulGroupID == 10))
                {
                    ulVAddress = 0x380000 + 0x00010 + ulDeviceID * 0x10;
                    szExpression = "VAddress = 0x380000 + 16 + DeviceID * 16;";
                }
                else
                {
                    ulVAddress = 0x380000 + 0x0000080 + ulUnitID * 0x80 + ulDeviceID * 0x10;
                    szExpression = "VAddress = 0x380000 + 128 + UnitID * 128 + DeviceID * 16;";
                }
            }

            // Written as hex without a prefix, which Input and Output parse back with base 16.
            IDC_EDIT_ADDRESS.Text = ulVAddress.ToString("X");
            IDC_EDIT_EXPRESSION.Text = szExpression;

        }
    }
}
