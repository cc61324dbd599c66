''' <summary>
''' Empties the Text of a fixed set of device-detail labels on the default Form1 instance, in three
''' groups: the LBDev labels, the OrigLabelDevice labels and the XLabel labels. It takes no input,
''' returns nothing, and only writes empty strings, so calling it again leaves blank labels blank. A
''' label not named here keeps its old text, so a new label in these groups needs its own line here.
''' It touches form controls directly, so it belongs on the UI thread.
''' </summary>
Module ClearDisconnect
    Public Sub clearDeviceLabels()
        Form1.LBDevBlue.Text = ""
        Form1.LBDevDC.Text = ""
        Form1.LBDevColor.Text = ""
        Form1.LBDevICCID.Text = ""
        Form1.LBDevModel.Text = ""
        Form1.LBDevBaseband.Text = ""
        Form1.LBDevName.Text = ""
        Form1.LBDevSerial.Text = ""
        Form1.LBDevDT.Text = ""
        Form1.LBDevFV.Text = ""
        Form1.LBDevMN.Text = ""
        Form1.LBDevPT.Text = ""
        Form1.LBDevRegion.Text = ""
        Form1.LBDevBV.Text = ""
        Form1.LBDevIMEI.Text = ""
        Form1.LBDevWifi.Text = ""
        Form1.LBDevSimStatus.Text = ""

        Form1.OrigLabelDeviceBluetooth.Text = ""
        Form1.OrigLabelDeviceClass.Text = ""
        Form1.OrigLabelDeviceColor.Text = ""
        Form1.OrigLabelDeviceICCID.Text = ""
        Form1.OrigLabelDeviceModel.Text = ""
        Form1.OrigLabelDeviceModem.Text = ""
        Form1.OrigLabelDeviceName.Text = ""
        Form1.OrigLabelDeviceSerial.Text = ""

        Form1.OrigLabelDeviceType.Text = ""
        Form1.OrigLabelDeviceVersion.Text = ""
        Form1.OrigLabelDevicePhoneNumber.Text = ""
        Form1.OrigLabelDeviceProductType.Text = ""
        Form1.OrigLabelDeviceRegion.Text = ""
        Form1.OrigLabelDeviceBuildVersion.Text = ""
        Form1.OrigLabelDeviceIMEI.Text = ""
        Form1.OrigLabelDeviceWifi.Text = ""
        Form1.OrigLabelDeviceSimStatus.Text = ""

        Form1.XLabelDeviceType.Text = ""
        Form1.XLabelColor.Text = ""
        Form1.XLabelVersion.Text = ""
        Form1.XLabelSerial.Text = ""
        Form1.XLabelImei.Text = ""
        Form1.XLabelModel.Text = ""
        Form1.XLabelCountry.Text = ""
        Form1.XLabelCarrier.Text = ""
        Form1.XLabelLockStatus.Text = ""

    End Sub
End Module
