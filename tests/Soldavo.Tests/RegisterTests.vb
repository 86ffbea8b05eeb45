Imports System.Net.NetworkInformation
Imports Soldavo

Public Class RegisterTests
    <Fact>
    Public Sub The_register_shows_this_machines_network_card_and_refuses_a_wrong_product_code()
        Dim Main As MuliFormNep = TestApp.Start()
        Assert.True(Main.mcRegister.Available)
        Main.mcRegister.PerformClick()
        Dim Frm As FrmRegister = TestApp.Forms.FrmRegister
        ' This lists the physical address of each interface that is up and not loopback, as six
        ' uppercase hex pairs joined by colons. The form's address must match one of them.
        Dim Macs = NetworkInterface.GetAllNetworkInterfaces().Where(Function(N) N.OperationalStatus = OperationalStatus.Up AndAlso N.NetworkInterfaceType <> NetworkInterfaceType.Loopback).
            Select(Function(N) String.Join(":", N.GetPhysicalAddress().GetAddressBytes().Select(Function(B) B.ToString("X2")))).ToList()
        Assert.Matches("^([0-9A-F]{2}:){5}[0-9A-F]{2}$", Frm.TxtMyMac.Text)
        Assert.Contains(Frm.TxtMyMac.Text, Macs)
        Assert.True(Frm.BtnRegister.Enabled)

        ' Activating fills the machine code, which must hold more than dashes and spaces.
        Frm.BtnActivate.PerformClick()
        Assert.NotEqual("", Frm.TxtMCode.Text.Replace("-", "").Trim())
        ' A made-up product code is refused with a message, and no row reaches RegdLog.
        Frm.TxtPCode.Text = "1111-2222-3333-4444"
        Frm.BtnRegister.PerformClick()
        Assert.Contains("Product code you entered is invalid.", TestApp.Messages)
        Assert.Equal(0L, CLng(TestApp.Scalar("SELECT COUNT(*) FROM RegdLog")))
    End Sub
End Class
