Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation

''' <summary>
''' The licence server and the update pages can't be reached here, so every check is refused.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    Private Shared ReadOnly KeyFile As String = Path.Combine(Application.StartupPath, "key.dat")
    Private Shared ReadOnly ApiFile As String = Path.Combine(Application.StartupPath, "pfrw02oack2g.api")
    Private Shared ReadOnly TokenFile As String = Path.Combine(Application.StartupPath, "lastline.dat")

    Public Sub New()
        For Each stored As String In {KeyFile, ApiFile, TokenFile}
            File.Delete(stored)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseHost()
    End Sub

    ''' <summary>
    ''' Opens the settings window from the main window and returns what boxes it showed.
    ''' </summary>
    Private Shared Function OpenSettings() As List(Of String)
        Dim host As HostForm = StartHost()
        Return Answering(Sub() host.SettingsButton.PerformClick())
    End Function

    <Fact>
    Public Sub OpeningShowsThisMachineAndWithNoKeyAsksForOneWithoutARequest()
        Assert.Empty(OpenSettings())
        Dim settings As ActivationForm = My.Forms.ActivationForm
        Assert.Equal(Dns.GetHostName(), settings.HostNameLabel.Text)
        Assert.Equal(File.ReadAllText("/etc/machine-id").Trim(), settings.LicenseValueLabel.Text)
        Assert.Equal(NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress().ToString(), settings.MacAddressLabel.Text)
        Assert.Equal({"Not installed", "Not installed", "Not installed"}, {settings.ProgramFilesStatusLabel.Text, settings.ProgramFilesStatusLabelTwo.Text, settings.ProgramFilesStatusLabelThree.Text})
        Assert.Equal(FileVersionInfo.GetVersionInfo(Path.Combine(Folder, "BelraFen.exe")).ProductVersion, settings.ProductVersionLabel.Text)
        Assert.Equal(BorderStyle.FixedSingle, settings.KeyTextBox.BorderStyle)
        Assert.True(settings.CheckUpdateButton.Visible)
        Assert.True(settings.OpenThirdSiteButton.Visible)
        Assert.False(settings.NetworkFailed)
        Assert.Equal("", File.ReadAllText(KeyFile))
    End Sub

    <Fact>
    Public Sub AStoredKeyIsCheckedWithATokenAndKeptWhenTheServerCannotBeReached()
        File.WriteAllText(KeyFile, "ABCD-1234")
        Assert.Empty(OpenSettings())
        Dim settings As ActivationForm = My.Forms.ActivationForm
        Dim dashboard As MainForm = My.Forms.MainForm
        Assert.NotNull(settings.AuthToken)
        Assert.True(settings.NetworkFailed)
        Assert.Equal("Error request host", dashboard.LicenseStateLabel.Text)
        Assert.Equal("Request error", dashboard.RequestLabel.Text)
        Assert.Equal("Retrying on the next application start...", dashboard.StatusLabel.Text)
        Assert.False(dashboard.IsLicensed)
        Assert.Equal("ABCD-1234", File.ReadAllText(KeyFile))
        Assert.Equal("ABCD-1234", settings.KeyTextBox.Text)
    End Sub

    <Fact>
    Public Sub RefreshLicensingStoresTheTypedKeyAndIsRefused()
        OpenSettings()
        Dim settings As ActivationForm = My.Forms.ActivationForm
        settings.KeyTextBox.Text = "WXYZ-9876"
        Assert.Empty(Answering(Sub() settings.CheckUpdateButton.PerformClick()))
        Assert.Equal("WXYZ-9876", File.ReadAllText(KeyFile))
        Assert.Equal(2, settings.RetryCount)
        Assert.Equal("Error request host", My.Forms.MainForm.LicenseStateLabel.Text)
        Assert.False(My.Forms.MainForm.IsLicensed)
        Assert.Equal("", File.ReadAllText(ApiFile))
        Assert.False(settings.KeyTextBox.Enabled)
        Assert.True(settings.RetryButton.Visible)
    End Sub

    <Fact>
    Public Sub RefreshLicensingWithAnEmptyBoxAsksForAKey()
        OpenSettings()
        Assert.Equal({"Then is null the containt of file key.dat, add some thing"}, Answering(Sub() My.Forms.ActivationForm.CheckUpdateButton.PerformClick()))
        Assert.Equal("", File.ReadAllText(KeyFile))
    End Sub

    <Fact>
    Public Sub SetLicenceEmptiesTheStoredKeyAndShowsTheUnlicensedState()
        File.WriteAllText(KeyFile, "ABCD-1234")
        OpenSettings()
        Dim settings As ActivationForm = My.Forms.ActivationForm
        Assert.Empty(Answering(Sub() settings.CheckUpdateButton.PerformClick()))
        Assert.True(File.Exists(TokenFile))
        Assert.Empty(Answering(Sub() settings.RetryButton.PerformClick()))
        Dim dashboard As MainForm = My.Forms.MainForm
        Assert.Equal("", File.ReadAllText(KeyFile))
        Assert.Equal("", File.ReadAllText(ApiFile))
        Assert.False(File.Exists(TokenFile))
        Assert.Equal("Insert the license, click on set licence and restart the software.", dashboard.RequestLabel.Text)
        Assert.StartsWith("The license can be purchased at ", dashboard.ChannelLabel.Text)
        Assert.Equal("License error!", dashboard.LicenseStateLabel.Text)
        Assert.False(dashboard.IsLicensed)
        Assert.True(settings.KeyTextBox.Enabled)
        Assert.Equal("", settings.KeyTextBox.Text)
    End Sub

    <Fact>
    Public Sub TheCopyButtonsPutTheirTextOnTheClipboard()
        OpenSettings()
        Dim settings As ActivationForm = My.Forms.ActivationForm
        Assert.Empty(Answering(Sub() settings.CopyKeyButton.PerformClick()))
        settings.KeyTextBox.Text = "WXYZ-9876"
        ' The first interface here is the loopback, whose address is empty; a network card's
        ' address shows instead on most machines.
        If settings.MacAddressLabel.Text = "" Then settings.MacAddressLabel.Text = "0A1B2C3D4E5F"
        For Each copy In {(settings.CopyHostNameButton, settings.HostNameLabel.Text), (settings.CopySerialButton, settings.LicenseValueLabel.Text),
                          (settings.CopyMacAddressButton, settings.MacAddressLabel.Text), (settings.CopyKeyButton, "WXYZ-9876")}
            Clipboard.Clear()
            Assert.Equal({"Text copied!"}, Answering(Sub() copy.Item1.PerformClick()))
            Assert.Equal(copy.Item2, Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub TheSiteButtonsOpenTheirAddresses()
        OpenSettings()
        Dim settings As ActivationForm = My.Forms.ActivationForm
        Dim opened As String = RecordOpened()
        Dim buttons As Button() = {settings.OpenPrimarySiteButton, settings.OpenSecondarySiteButton, settings.OpenThirdSiteButton, settings.OpenSupportButton}
        For Each site As Button In buttons
            site.Visible = True
            site.PerformClick()
            WaitForLines(opened, Array.IndexOf(buttons, site) + 1)
        Next
        Dim addresses As String() = File.ReadAllLines(opened)
        Assert.Equal(4, addresses.Distinct().Count())
        Assert.All(addresses, Sub(address) Assert.StartsWith("https://www.", address))
        Assert.Equal("https://www.energy-partner.example", addresses(2))
    End Sub
End Class
