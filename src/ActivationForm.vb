Imports System.IO
Imports System.Management
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json.Linq

Public NotInheritable Class ActivationForm
    ''' <summary>
    ''' Holds the last key built by ReadMachineKey from the tool's dash-separated output.
    ''' </summary>
    Private lastMachineKey As String = String.Empty
    ''' <summary>
    ''' First line of the .api file, as read from disk; LoadLicenseFile decrypts it.
    ''' </summary>
    Private encryptedId As String
    Private pendingToken As String
    ''' <summary>
    ''' Decrypted .api text. ValidateStoredLicense requires the server's status field to equal it
    ''' before it marks MainForm as licensed.
    ''' </summary>
    Private decryptedStatus As String
    ''' <summary>
    ''' WMI IdentifyingNumber of the computer system product. RegisterDevice sends it as the hash
    ''' field.
    ''' </summary>
    Public DiskSerial As String
    ''' <summary>
    ''' Token placed in the custom request header. It is chosen from the first line of lastline.dat,
    ''' or switched after an HTTP 401 or 404, and it is escaped with EscapeDataString before use.
    ''' </summary>
    Public AuthToken As String
    ''' <summary>
    ''' First line of lastline.dat as last read by CheckLicense.
    ''' </summary>
    Public FirstLine As String
    ''' <summary>
    ''' Failed RegisterDevice attempts. Values other than 1 or 2 are reset to 0, and at 2
    ''' RegisterDevice does nothing.
    ''' </summary>
    Public RetryCount As Integer
    ''' <summary>
    ''' Reset at the start of CheckLicense and set when a license request ends in a WebException.
    ''' </summary>
    Public NetworkFailed As Boolean
    ''' <summary>
    ''' Starts as the first line of key.dat and is replaced by the server's status field after a
    ''' successful check. RegisterDevice sends it as the username field.
    ''' </summary>
    Public LicenseText As String
    ''' <summary>
    ''' True only when key.dat held at least one line on the last CheckLicense, and no non-web error
    ''' followed.
    ''' </summary>
    Public CanProceed As Boolean
    ''' <summary>
    ''' Server's version field from the last successful check. Load and CheckLicense branch on the
    ''' values "Export connection" and "Error".
    ''' </summary>
    Public ActivationMode As String
    ''' <summary>
    ''' Status field returned by the registration request. SaveLicenseFile encrypts it into the .api
    ''' file.
    ''' </summary>
    Public DownloadId As String
    ''' <summary>
    ''' Preset to True by RegisterDevice and set to False if its request fails. Load stops before
    ''' RefreshStatus when it is False.
    ''' </summary>
    Public IsConnected As Boolean
    ''' <summary>
    ''' Decrypted id from the .api file. When it is non-empty, ValidateStoredLicense appends it to
    ''' the request address.
    ''' </summary>
    Public RemoteId As String
    ''' <summary>
    ''' Local DNS host name. RefreshStatus compares it with RemoteHostName.
    ''' </summary>
    Public HostName As String
    ''' <summary>
    ''' Inserts field from the registration or validation response. RefreshStatus requires it to
    ''' equal the hardware identifying number.
    ''' </summary>
    Public RemoteVersion As String
    ''' <summary>
    ''' Copy of RemoteVersion taken after a stored-license validation.
    ''' </summary>
    Public CachedVersion As String
    Public PendingValue As String
    ''' <summary>
    ''' Message field from the server. RefreshStatus requires it to equal HostName.
    ''' </summary>
    Public RemoteHostName As String

    Public Sub New()
        ' Chiamata richiesta dalla finestra di progettazione.  
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows this folder's executable version next to the text the server publishes, and offers the
    ''' download page when the server's version number is higher. Every failure falls into the empty
    ''' Catch, so a network error leaves the labels as they were.
    ''' </summary>
    Public Sub CheckVersionUpdate()
        Try

            ' The executable is looked up in the process working directory, which need not be the
            ' folder the application started from.
            Dim fileName As String = "BelraFen.exe"

            Dim localFile As String = Path.Combine(Environment.CurrentDirectory, fileName)
            If File.Exists(localFile) Then
                ' If the file is missing, the label keeps its earlier text. The Version parse
                ' below may then throw, which ends up in the empty Catch.
                Me.ProductVersionLabel.Text = FileVersionInfo.GetVersionInfo(localFile).ProductVersion
            Else
                MsgBox(fileName + " not found!")
            End If

            ' The response body is expected to be a bare version string such as 1.4.2, possibly
            ' with a trailing line break.
            Dim response As HttpWebResponse = DirectCast(WebRequest.Create("https://www.selvilor.it/static/belrafen/version").GetResponse(), HttpWebResponse)
            Dim reader As New StreamReader(response.GetResponseStream)

            Dim res As String = reader.ReadToEnd()
            response.Close()


            Me.ProductVersionLabel.Update()

            Me.LatestVersionLabel.Text = res

            Me.LatestVersionLabel.Update()
            ' Compares the two label texts as version numbers, without the line break.
            If New Version(Me.LatestVersionLabel.Text.Trim()) > New Version(Me.ProductVersionLabel.Text) Then
                Select Case MessageBox.Show("There is an update to install, do you want to open the download page?", "Update",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    Case Windows.Forms.DialogResult.Yes
                        System.Diagnostics.Process.Start("https://www.selvilor.com/belrafen")
                    Case Windows.Forms.DialogResult.No

                End Select
                ' The button stays visible whichever answer is given, so the download page can
                ' still be opened later from the form.
                Me.OpenPrimarySiteButton.Visible = True
            Else
                ' Equal or older server versions hide the button.
                Me.OpenPrimarySiteButton.Visible = False
            End If
        Catch

        End Try


    End Sub

    ''' <summary>
    ''' Same pattern as CheckVersionUpdate, but it compares Application.ProductVersion with a second
    ''' published text file and toggles OpenSupportButton. Any failure, including an unparsable
    ''' version, is swallowed and leaves the labels as they were.
    ''' </summary>
    Public Sub CheckRemoteVersion()
        Try
            Dim response As HttpWebResponse = DirectCast(WebRequest.Create("https://www.selvilor.eu/Versione-Selvilor.txt").GetResponse(), HttpWebResponse)
            Dim reader As New StreamReader(response.GetResponseStream)
            ' ProductVersion usually has four parts, which matters for the comparison below.
            Dim localAppVersion As String = Application.ProductVersion
            Dim res As String = reader.ReadToEnd()
            response.Close()
            Me.LocalVersionValueLabel.Text = localAppVersion
            Me.LocalVersionValueLabel.Update()
            Me.RemoteVersionValueLabel.Text = res

            If New Version(Me.RemoteVersionValueLabel.Text.Trim()) > New Version(Me.LocalVersionValueLabel.Text) Then
                Select Case MessageBox.Show("There is an update to install, do you want to open the download page?", "Update",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    Case Windows.Forms.DialogResult.Yes
                        System.Diagnostics.Process.Start("https://www.selvilor.eu/Selvilor-Standard.php")
                    Case Windows.Forms.DialogResult.No

                End Select
                Me.OpenSupportButton.Visible = True
            Else
                Me.OpenSupportButton.Visible = False
            End If
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Runs the whole activation sequence synchronously on the UI thread: the version checks, the
    ''' install checks, machine identity, the license check and then registration or validation, in
    ''' that order.
    ''' </summary>
    Private Sub ActivationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Clears any earlier status so that only messages from this run remain.
        My.Forms.MainForm.StatusLabel.Text = String.Empty


        ' Starts with every action button hidden. CheckLicense and the later steps show them again
        ' as the outcome requires.
        Me.OpenPrimarySiteButton.Visible = False
        Me.OpenSupportButton.Visible = False
        Me.RetryButton.Visible = False
        Me.CheckUpdateButton.Visible = False


        Me.KeyTextBox.BorderStyle = BorderStyle.None

        Me.OpenSecondarySiteButton.Visible = False
        Me.OpenThirdSiteButton.Visible = False

        ' Both version checks make blocking HTTP calls, so the form appears only after they answer
        ' or fail.
        Me.CheckVersionUpdate()

        Me.CheckRemoteVersion()

        Me.HintToolTip.SetToolTip(Me.OpenThirdSiteButton, "It will be shown in a graphic window, position on the map, the ip currently set in the key BeWare, the publishing date of the key and duration in days")
        Me.HintToolTip.SetToolTip(Me.CheckUpdateButton, "It will immediately restore the values of the host_name - hash - username")
        Me.HintToolTip.SetToolTip(Me.RetryButton, "This button will copy the license key to the clipboard")
        Me.HintToolTip.SetToolTip(Me.OpenPrimarySiteButton, "It will immediately change the ip value desired in the key.dat file")
        Me.HintToolTip.SetToolTip(Me.OpenSecondarySiteButton, "It will immediately erase the values of the host_name - hash - username")

        Me.HintToolTip.SetToolTip(Me.CopyHostNameButton, "It will be shown in a graphic window, position on the map, the ip currently set in the key BeWare, the publishing date of the key and duration in days")
        Me.HintToolTip.SetToolTip(Me.CopySerialButton, "It will be shown in a graphic window, position on the map, the ip currently set in the key BeWare, the publishing date of the key and duration in days")
        Me.HintToolTip.SetToolTip(Me.CopyMacAddressButton, "It will be shown in a graphic window, position on the map, the ip currently set in the key BeWare, the publishing date of the key and duration in days")
        Me.HintToolTip.SetToolTip(Me.CopyKeyButton, "It will be shown in a graphic window, position on the map, the ip currently set in the key BeWare, the publishing date of the key and duration in days")

        ' ProgramFiles resolves to the folder that matches the process bitness, so a 32-bit build
        ' looks under the x86 folder on 64-bit Windows.
        If My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\netserver") Then
            Me.ProgramFilesStatusLabel.Text = "Installed"
            Me.ProgramFilesStatusLabel.ForeColor = Color.Aqua
            Me.ProgramFilesStatusLabel.Update()


        Else
            Me.ProgramFilesStatusLabel.Text = "Not installed"
            Me.ProgramFilesStatusLabel.ForeColor = Color.Red


        End If


        If My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\NETServerAPI") Then
            Me.ProgramFilesStatusLabelTwo.Text = "Installed"
            Me.ProgramFilesStatusLabelTwo.ForeColor = Color.Aqua
            Me.ProgramFilesStatusLabelTwo.Update()
        Else
            Me.ProgramFilesStatusLabelTwo.Text = "Not installed"
            Me.ProgramFilesStatusLabelTwo.ForeColor = Color.Red


        End If


        If My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\discovery") Then
            Me.ProgramFilesStatusLabelThree.Text = "Installed"
            Me.ProgramFilesStatusLabelThree.ForeColor = Color.Aqua
            Me.ProgramFilesStatusLabelThree.Refresh()
            Me.ProgramFilesStatusLabelThree.Update()
        Else
            Me.ProgramFilesStatusLabelThree.Text = "Not installed"
            Me.ProgramFilesStatusLabelThree.ForeColor = Color.Red


        End If

        ' CheckLicense sets this to True only when key.dat has content, so a stale True from an
        ' earlier run cannot carry over.
        Me.CanProceed = False

        ' A fresh random GUID is shown on every load.
        Me.NoticeLabel.Text = Guid.NewGuid.ToString

        ' Only products whose IdentifyingNumber is not 'M' are returned.
        Dim list As New ManagementObjectSearcher("select * from Win32_computersystemproduct where IdentifyingNumber <> 'M'", "root\CIMV2")

        Try
            ' If several objects match, the last one wins. If none match, DiskSerial stays Nothing
            ' and the label keeps its designer text.
            For Each result As ManagementObject In list.Get()
                Me.LicenseValueLabel.Text = CStr(result("IdentifyingNumber"))
                Me.DiskSerial = CStr(result("IdentifyingNumber"))
            Next
            Me.LoadHostInfo()


            Me.MacAddressLabel.Text = Me.GetMacAddress()
            ' Sets CanProceed and, when the server answers, ActivationMode. Every branch below
            ' depends on those two values.
            Me.CheckLicense()

            If Me.CanProceed Then

                ' After a WebException in CheckLicense, ActivationMode keeps its earlier value
                ' (Nothing on a first load), so control falls through to the registration branch.
                If Me.ActivationMode = "Export connection" Then
                    Me.ValidateStoredLicense()


                ElseIf Me.ActivationMode = "Error" Then

                    My.Forms.MainForm.IsLicensed = False
                    My.Forms.MainForm.StatusLabel.Text = "Error retriving values!"
                    My.Forms.MainForm.LicenseStateLabel.ForeColor = Color.Red
                    My.Forms.MainForm.LicenseStateLabel.Text = "Update Failed"
                    My.Forms.MainForm.ChannelLabel.Text = String.Empty
                    My.Forms.MainForm.StatusLabel.Text = "@selvilor.com..."
                    Me.RetryButton.Visible = True
                    Return


                Else

                    ' Registers this host, disk serial and license with the server and fills
                    ' DownloadId, RemoteHostName and RemoteVersion for RefreshStatus.
                    Me.RegisterDevice()

                    If Not Me.IsConnected Then
                        My.Forms.MainForm.StatusLabel.Text = "Retrying on the next application start..."

                        Return

                    End If

                End If
                ' Reached after a stored-license validation or a successful registration. It
                ' decides the final licensed state.
                Me.RefreshStatus()

            End If


        Catch ex As ManagementException
            ' Only WMI failures are caught here. Other exceptions from the calls above propagate
            ' out of the Load handler.
            Me.LicenseValueLabel.Text = "An error occurred while querying for WMI data: " & ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Stores the DNS host name in HostName and shows it. RegisterDevice later reads the name back
    ''' from HostNameLabel.
    ''' </summary>
    Public Sub LoadHostInfo()

        Me.HostName = Dns.GetHostName()
        Dns.GetHostAddresses(Me.HostName)
        Me.HostNameLabel.Text = Dns.GetHostName()

    End Sub
    ''' <summary>
    ''' Runs a command-line tool through cmd.exe and reads its whole standard output, waiting until
    ''' the tool closes the stream. Quotes are stripped from appname so that it stays a single
    ''' quoted argument.
    ''' </summary>
    Public Function ReadMachineKey(appname As String) As String


        Dim CmdOut As Process = New Process With {
            .StartInfo = New ProcessStartInfo With {
                .FileName = "cmd.exe",
                .Arguments = "/c Selvilor -cl """ & Replace(appname, """", String.Empty) & """",
                .UseShellExecute = False,
                .RedirectStandardOutput = True,
                .CreateNoWindow = True
            }
        }

        CmdOut.Start()

        Dim expDate As String = CmdOut.StandardOutput.ReadToEnd()

        Dim requests() As String = Nothing
        requests = expDate.Split("-"c)
        ' The output needs at least nine dash-separated parts. For example,
        ' "a-b-c-xyZZ-p4-p5-p6-p7-QQrest" gives "ZZ-p4-p5-p6-p7-QQ": the last two characters of
        ' part 3, parts 4 to 7, and the first two characters of part 8. Part 8 must have at least
        ' two characters or Substring throws.
        If requests.Length >= 9 Then

            Me.lastMachineKey = requests(3).Substring(Math.Max(0, requests(3).Length - 2)) + "-" + requests(4) + "-" + requests(5) + "-" + requests(6) + "-" + requests(7) + "-" + requests(8).Substring(0, 2)
            Dim getLine As String = Me.lastMachineKey
            Return getLine
        Else
            ' Output with fewer parts returns the literal "Error".
            Return "Error"
        End If

    End Function


    ''' <summary>
    ''' Takes the first interface in the system's list, whatever its type. PhysicalAddress.ToString
    ''' gives hex digits without separators, such as 001A2B3C4D5E, and an empty string for an
    ''' interface without a hardware address. An empty interface list throws.
    ''' </summary>
    Public Function GetMacAddress() As String
        Return NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress.ToString()

    End Function

    ''' <summary>
    ''' Chooses the token from lastline.dat, loads the key from key.dat and queries the
    ''' license-check endpoint. Afterwards it updates LicenseText, ActivationMode and MainForm's
    ''' channel labels. It returns before any network call when both key.dat and the key box are
    ''' empty.
    ''' </summary>
    Public Sub CheckLicense()
        Me.NetworkFailed = False

        ' Both data files are created empty when missing, so ReadAllLines below never fails for a
        ' missing file.
        If Not IO.File.Exists(Application.StartupPath + "\lastline.dat") Then
            IO.File.Create(Application.StartupPath + "\lastline.dat").Dispose()
        End If

        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\lastline.dat") Then
            Dim lines() As String = File.ReadAllLines(Application.StartupPath + "\lastline.dat")
            ' An empty lastline.dat selects token b, but only when no token is set yet in this
            ' session.
            If lines.Length = 0 Then
                If Me.AuthToken Is Nothing Then
                    Me.AuthToken = "<api-token-b>"
                End If

            Else
                Me.FirstLine = lines(0).ToString
                ' Only "error" and "201" change the token. Any other first line keeps the current
                ' value.
                If Me.FirstLine = "error" Then
                    Me.AuthToken = "<api-token-a>"
                ElseIf Me.FirstLine = "201" Then
                    Me.AuthToken = "<api-token-b>"
                End If
            End If

        End If

        If Not IO.File.Exists(Application.StartupPath + "\key.dat") Then
            IO.File.Create(Application.StartupPath + "\key.dat").Dispose()
        End If

        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\key.dat") Then
            Dim linees() As String = File.ReadAllLines(Application.StartupPath + "\key.dat")
            ' An empty key.dat is filled from the key box if the user typed a key. CanProceed is
            ' then left unchanged and the request still goes out.
            If linees.Length = 0 Then
                If Me.KeyTextBox.Text <> String.Empty Then

                    My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\key.dat", Me.KeyTextBox.Text, False)

                Else
                    ' With no key anywhere, the box is outlined and the check stops before the
                    ' network call.
                    Me.KeyTextBox.BorderStyle = BorderStyle.FixedSingle
                    Me.CanProceed = False
                    Me.RetryButton.Visible = False
                    Me.CheckUpdateButton.Visible = True
                    Me.OpenThirdSiteButton.Visible = True
                    Return

                End If
            Else
                Me.LicenseText = linees(0).ToString
                Me.KeyTextBox.Text = linees(0).ToString

                ' A key.dat whose first line is blank still counts as present, so CanProceed
                ' becomes True while the site button is offered.
                If Me.KeyTextBox.Text = String.Empty Then

                    Me.OpenSecondarySiteButton.Visible = True

                Else
                    Me.OpenSecondarySiteButton.Visible = False
                    Me.OpenThirdSiteButton.Visible = False
                End If
                Me.CanProceed = True
            End If

        End If


        Dim request As HttpWebRequest = Nothing
        Dim response As HttpWebResponse = Nothing

        Try

            Dim utf As New UTF8Encoding
            request = DirectCast(WebRequest.Create("https://www.selvilor.it/api/v1/licenses/check/" + Me.KeyTextBox.Text), HttpWebRequest)
            ' lastline.dat, made above when missing, has chosen AuthToken by now. Only a first line
            ' other than error or 201, with no token yet, leaves it Nothing: EscapeDataString then
            ' throws, which lands in the general Catch and clears the key files.
            Dim encodeUri As String = Uri.EscapeDataString(Me.AuthToken)
            request.Headers.Add("selvilor", "selvilor " + encodeUri)
            ' GetResponse throws WebException for any non-success HTTP status, which sends control
            ' to the first Catch.
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            If Not IO.File.Exists(Application.StartupPath + "\responseAutentication") Then
                IO.File.Create(Application.StartupPath + "\responseAutentication").Dispose()
            End If

            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\lastline.dat") Then
                Dim linesce() As String = File.ReadAllLines(Application.StartupPath + "\lastline.dat")
                ' After a successful response, an empty lastline.dat records the token choice: a
                ' becomes "error" and b becomes "201". For example, on a first run the empty file
                ' gives token b, success writes "201", and the next start reads "201" and selects
                ' b again.
                If linesce.Length = 0 Then
                    If Me.AuthToken = "<api-token-a>" Then
                        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\lastline.dat", "error", False)
                    ElseIf Me.AuthToken = "<api-token-b>" Then
                        My.Computer.FileSystem.WriteAllText(Application.StartupPath + "\lastline.dat", "201", False)
                    End If
                End If
            End If
            Dim StreamData As Stream = response.GetResponseStream
            Dim JSONItemList1 As JObject = JObject.Parse(New StreamReader(StreamData, utf).ReadToEnd.ToString)
            ' SelectToken returns Nothing for a missing field, so .ToString throws here. Any
            ' missing field therefore lands in the general Catch, which clears the key files.
            Dim status As String = (JSONItemList1.SelectToken("status").ToString)

            Dim scadenza As String = (JSONItemList1.SelectToken("expire_date").ToString)


            Dim WVd As String = (JSONItemList1.SelectToken("selvilor_version").ToString)

            If Not Me.ActivationMode = "Export connection" Then
                ' Stops early only when the previous mode was "Error", before the mode is
                ' overwritten below.
                If Me.ActivationMode = "Error" Then

                    My.Forms.MainForm.IsLicensed = False
                    My.Forms.MainForm.StatusLabel.Text = "Error retriving values!"
                    My.Forms.MainForm.LicenseStateLabel.ForeColor = Color.Red
                    My.Forms.MainForm.LicenseStateLabel.Text = "Update Failed"
                    My.Forms.MainForm.ChannelLabel.Text = String.Empty
                    My.Forms.MainForm.StatusLabel.Text = "@selvilor.com..."
                    Me.RetryButton.Visible = True
                    Return
                End If

            End If

            Me.ActivationMode = WVd.ToString

            Dim i As String = (JSONItemList1.SelectToken("provider_count").ToString)
            Dim counter As Int32
            ' CInt throws on a non-numeric count, which also goes to the general Catch.
            counter = CInt(i)


            Dim k As String = (JSONItemList1.SelectToken("provider_used").ToString)
            Dim del As Int32
            del = CInt(k)

            Dim lEXTERNAL_COMPANY As String = (JSONItemList1.SelectToken("provider_name").ToString)

            ' Compares the raw texts, so "5" and "05" count as different even though CInt reads
            ' both as 5.
            If i = k Then

                My.Forms.MainForm.StatusLabel.Text = "Please try later.."
                My.Forms.MainForm.ChannelLabel.Text = "license limit reached!"
            End If

            ' Always overwrites the channel label set just above. For example, count 3 and used 5
            ' show "channel added 2", while count 5 and used 5 show "No channels loaded".
            If counter < del Then
                My.Forms.MainForm.ChannelLabel.Text = "channel added " & CStr(del - counter)
            Else
                My.Forms.MainForm.ChannelLabel.Text = "No channels loaded"
            End If

            ' From here on LicenseText holds the server status, not the key. RegisterDevice sends
            ' this value.
            Me.LicenseText = status.ToString


        Catch gV As WebException


            Dim errorResponse = DirectCast(gV.Response, HttpWebResponse)
            If errorResponse IsNot Nothing Then

                ' A 401 or 404 switches to token a for the next request in this session.
                ' lastline.dat is not rewritten here, and CanProceed is left unchanged.
                If errorResponse.StatusCode = HttpStatusCode.Unauthorized Then
                    Me.AuthToken = "<api-token-a>"
                ElseIf errorResponse.StatusCode = HttpStatusCode.NotFound Then
                    Me.AuthToken = "<api-token-a>"
                End If

                errorResponse.Close()
            End If

            Me.NetworkFailed = True
        Catch ex As Exception

            ' Any other failure, such as bad JSON, a missing field or a Nothing token, blocks
            ' progress and wipes key.dat and the .api file through ClearKeyFiles.
            Me.CanProceed = False
            My.Forms.MainForm.StatusLabel.Text = ex.Message.ToString
            Me.RetryButton.Visible = True
            Me.ClearKeyFiles()

        Finally

            ' Runs on every path, including the early Return in the "Error" branch.
            If response IsNot Nothing Then
                response.Close()
            End If

            If request IsNot Nothing Then
                request.Abort()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Posts this machine's host name, hardware identifying number and LicenseText to the
    ''' registration endpoint. On success it stores the response fields and marks MainForm as
    ''' licensed. On any failure it counts the attempt and marks MainForm as unlicensed.
    ''' </summary>
    Public Sub RegisterDevice()


        ' Keeps the counter within 0 to 2. For example, 3 or -1 becomes 0, while 1 and 2 are kept.
        If Me.RetryCount <> 1 Then
            If Me.RetryCount <> 2 Then
                Me.RetryCount = 0

            End If
        End If


        ' After two failures the method does nothing, and IsConnected keeps its previous value.
        If Me.RetryCount <> 2 Then
            Me.HostName = Me.HostNameLabel.Text
            ' Preset so that only the Catch below can report a failure.
            Me.IsConnected = True

            Dim listdfg As New ManagementObjectSearcher("select * from Win32_computersystemproduct where IdentifyingNumber <> 'M'", "root\CIMV2")

            Dim request As HttpWebRequest = Nothing
            Dim response As HttpWebResponse = Nothing
            Dim detailed_request As String
            Dim encodeUri As String

            Try

                ' The serial is re-read on every attempt, because CheckUpdateButton_Click clears
                ' DiskSerial first.
                For Each resultee As ManagementObject In listdfg.Get()

                    Me.DiskSerial = CStr(resultee("IdentifyingNumber"))
                Next
                request = DirectCast(WebRequest.Create("https://www.selvilor.it/api/v1/licenses/insert_request"), HttpWebRequest)
                ' A Nothing token makes EscapeDataString throw, which counts as a failed attempt.
                encodeUri = Uri.EscapeDataString(Me.AuthToken)
                request.Headers.Add("selvilor", "selvilor " + encodeUri)
                request.Method = "POST"
                request.ContentType = "application/json; charset=utf-8"


                ' HostName, DiskSerial and LicenseText must all be non-Nothing, or ToString throws
                ' and the attempt counts as a failure.
                detailed_request = "{""host_name"":""" + Me.HostName.ToString() + """,""hash"":""" + Me.DiskSerial.ToString() + """,""username"":""" + Me.LicenseText.ToString() + """}"
                Me.LogListBox.Items.Add("REQUEST: " + detailed_request.ToString())
                ' The body is sent before GetResponse. The status label updates are forced to
                ' repaint with Refresh, because the UI thread is blocked during the request.
                request.GetRequestStream.Write(Encoding.UTF8.GetBytes(detailed_request), 0, Encoding.UTF8.GetBytes(detailed_request).Count())
                My.Forms.MainForm.RequestLabel.Text = "Wait..."

                My.Forms.MainForm.RequestLabel.Refresh()
                My.Forms.MainForm.RequestLabel.Text = "Login..."
                My.Forms.MainForm.RequestLabel.Refresh()
                request.Headers.Add("selvilor", "selvilor " + encodeUri)
                response = DirectCast(request.GetResponse(), HttpWebResponse)
                Dim readerrq As New StreamReader(response.GetResponseStream)
                Me.LogListBox.Items.Add((response.GetResponseStream))
                Dim resould As String = readerrq.ReadToEnd
                Dim JSONItemList1 As JObject = JObject.Parse(resould.ToString)
                Dim status As String = (JSONItemList1.SelectToken("status").ToString)
                ' The status field serves as the registration id, which SaveLicenseFile later
                ' encrypts.
                Me.DownloadId = status
                Dim code As String = (JSONItemList1.SelectToken("code").ToString)
                Dim statusResponse As String = (JSONItemList1.SelectToken("message").ToString)
                Dim selvilorInserts As String = (JSONItemList1.SelectToken("selvilor_inserts").ToString)
                Dim selvilorInserfits As String = (JSONItemList1.SelectToken("selvilor_inserfits").ToString)

                ' These two values must match HostName and the hardware serial for RefreshStatus
                ' to report up to date.
                Me.RemoteHostName = statusResponse.ToString
                Me.RemoteVersion = selvilorInserts.ToString


                Me.LogListBox.Items.Add("RESPONSE Strutture: " + "status :" + status + " message: " + statusResponse + " selvilor_inserts: " + selvilorInserts)
                Me.LogListBox.Items.Add(resould.ToString + String.Empty)
                Me.LogListBox.Items.Add(response.StatusCode)
                Me.IsConnected = True

                My.Forms.MainForm.RequestLabel.Text = "Request ok!"
                My.Forms.MainForm.RequestLabel.ForeColor = Color.DarkGray
                My.Forms.MainForm.LicenseStateLabel.ForeColor = Color.Aqua
                My.Forms.MainForm.LicenseStateLabel.Text = "Ready to receive"
                My.Forms.MainForm.ChannelLabel.Text = String.Empty
                My.Forms.MainForm.IsLicensed = True
                Me.CheckUpdateButton.Visible = False


            Catch gV As Exception
                ' Two consecutive failures reach 2, after which further calls are skipped.
                Me.RetryCount += 1

                Me.IsConnected = False
                My.Forms.MainForm.RequestLabel.Text = "Request error"
                My.Forms.MainForm.RequestLabel.ForeColor = Color.DarkGray
                My.Forms.MainForm.LicenseStateLabel.ForeColor = Color.Red
                My.Forms.MainForm.LicenseStateLabel.Text = "Error request host"
                My.Forms.MainForm.ChannelLabel.Text = String.Empty
                My.Forms.MainForm.IsLicensed = False
                Me.CheckUpdateButton.Visible = True

            Finally

                If response IsNot Nothing Then
                    response.Close()
                End If

                If request IsNot Nothing Then
                    request.Abort()
                End If
                ' CheckLicense runs after every attempt that was not skipped, so LicenseText and
                ' ActivationMode may change again before the caller continues.
                Me.CheckLicense()

            End Try

        End If


    End Sub

    ''' <summary>
    ''' Validates the registration stored in the .api file, or creates one when the file is empty.
    ''' Failures are swallowed, and CheckLicense always runs afterwards.
    ''' </summary>
    Public Sub ValidateStoredLicense()
        Dim request As HttpWebRequest = Nothing
        Dim response As HttpWebResponse = Nothing


        Try

            Dim utf As New UTF8Encoding


            If Not IO.File.Exists(Application.StartupPath + "\pfrw02oack2g.api") Then
                IO.File.Create(Application.StartupPath + "\pfrw02oack2g.api").Dispose()
            End If


            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\pfrw02oack2g.api") Then
                Dim linee() As String = File.ReadAllLines(Application.StartupPath + "\pfrw02oack2g.api")
                ' An empty file means there is no stored registration. The method registers now
                ' and saves the encrypted DownloadId, but RemoteId stays unset, so no validation
                ' request follows in this call.
                If linee.Length = 0 Then
                    Me.RegisterDevice()

                    Me.SaveLicenseFile()

                Else
                    Me.encryptedId = linee(0)
                    ' Fills RemoteId and decryptedStatus from the decrypted line.
                    Me.LoadLicenseFile()
                End If

            End If


            ' In VB, comparing a String with Nothing treats Nothing as empty, so an empty RemoteId
            ' also skips the request.
            If Me.RemoteId <> Nothing Then
                request = DirectCast(WebRequest.Create("https://www.selvilor.it/api/v1/licenses/insert_request" + Me.RemoteId.ToString), HttpWebRequest)
                Dim encodeUri As String = Uri.EscapeDataString(Me.AuthToken)
                request.Headers.Add("selvilor", "selvilor " + encodeUri)

                response = DirectCast(request.GetResponse(), HttpWebResponse)
                Dim StreamData As Stream = response.GetResponseStream
                Dim JSONItemList1 As JObject = JObject.Parse(New StreamReader(StreamData, utf).ReadToEnd.ToString)
                ' The server's status must equal the decrypted stored value for the license to
                ' count as valid.
                If JSONItemList1.SelectToken("status").ToString = Me.decryptedStatus Then
                    My.Forms.MainForm.IsLicensed = True
                Else
                    My.Forms.MainForm.StatusLabel.Text = "Control key error!"
                    My.Forms.MainForm.IsLicensed = False
                End If

                Dim code As String = (JSONItemList1.SelectToken("code").ToString)
                Dim statusResponse As String = (JSONItemList1.SelectToken("message").ToString)

                Me.RemoteHostName = (JSONItemList1.SelectToken("message").ToString)

                Dim selvilorInserts As String = (JSONItemList1.SelectToken("selvilor_inserts").ToString)

                Me.RemoteVersion = (JSONItemList1.SelectToken("selvilor_inserts").ToString)

                Me.CachedVersion = Me.RemoteVersion.ToString

                Dim selvilorInserfits As String = (JSONItemList1.SelectToken("selvilor_inserfits").ToString)


            End If
        Catch gV As WebException

            Dim errorResponse = DirectCast(gV.Response, HttpWebResponse)
            If errorResponse IsNot Nothing Then
                errorResponse.Close()
            End If

            ' Non-web errors fall into the empty Catch and leave IsLicensed as it was.
            Me.NetworkFailed = True
        Catch ex As Exception

        Finally

            If response IsNot Nothing Then
                response.Close()
            End If

            If request IsNot Nothing Then
                request.Abort()
            End If
            ' Re-runs the license check and offers the reset button whether or not validation
            ' succeeded.
            Me.CheckLicense()
            Me.RetryButton.Visible = True
        End Try

    End Sub

    ''' <summary>
    ''' Re-reads the hardware serial and sets MainForm's licensed flag. The install counts as up to
    ''' date only when the serial equals RemoteVersion, the mode is "Export connection" and
    ''' RemoteHostName equals HostName.
    ''' </summary>
    Public Sub RefreshStatus()

        Dim mgr As ManagementObjectSearcher
        Dim MGT As ManagementObject
        Try


            mgr = New ManagementObjectSearcher("select * from Win32_computersystemproduct where IdentifyingNumber <> 'M'", "root\CIMV2")
            For Each MGT In mgr.Get()
                Me.LicenseValueLabel.Text = CStr(MGT("IdentifyingNumber"))
                Me.DiskSerial = CStr(MGT("IdentifyingNumber"))
            Next

            ' VB's And does not short-circuit, so all three ToString calls run. Any Nothing among
            ' these fields throws into the empty Catch, and the licensed flag is left unchanged.
            If Me.LicenseValueLabel.Text = Me.RemoteVersion.ToString And Me.ActivationMode.ToString = "Export connection" And Me.RemoteHostName.ToString = Me.HostName.ToString Then
                Me.LogListBox.ForeColor = Color.Aqua
                Me.LogListBox.Items.Add("Already up to date")
                My.Forms.MainForm.LicenseStateLabel.Text = "Up to date"
                My.Forms.MainForm.LicenseStateLabel.Update()
                My.Forms.MainForm.LicenseStateLabel.Refresh()
                Me.CheckUpdateButton.Visible = False
                Me.RetryButton.Visible = True
                Me.KeyTextBox.Update()
                Me.KeyTextBox.Enabled = False
                My.Forms.MainForm.IsLicensed = True
            Else
                Me.CheckUpdateButton.Visible = True
                Me.LogListBox.ForeColor = Color.Red

                My.Forms.MainForm.IsLicensed = False
            End If



        Catch gV As Exception


        Finally
            ' The reset button is shown and focused on every outcome.
            Me.RetryButton.Visible = True

            Me.RetryButton.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Encrypts DownloadId with LicenseCipher and overwrites the .api file. Errors are swallowed,
    ''' which leaves the file as it was, so an empty file sends the next ValidateStoredLicense back
    ''' through registration.
    ''' </summary>
    Public Sub SaveLicenseFile()
        Try
            Dim pathToVerifiedCommandsFile As String = System.Windows.Forms.Application.StartupPath
            Dim pathToVerify As String = Me.DownloadId
            ' LoadLicenseFile must use the same key string, or the stored value cannot be
            ' decrypted.
            Dim el As New LicenseCipher("<license-cipher-key>")
            Dim encrypted As String = el.Encrypt(pathToVerify)

            My.Computer.FileSystem.WriteAllText(pathToVerifiedCommandsFile + "\pfrw02oack2g.api", encrypted, False)
        Catch gV As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Decrypts encryptedId and stores the result as both RemoteId and decryptedStatus. Only
    ''' CryptographicException is handled here; any other exception goes to the caller's Catch.
    ''' </summary>
    Public Sub LoadLicenseFile()
        Dim el As New LicenseCipher("<license-cipher-key>")
        Try

            Dim previousDirectory As String = el.Decrypt(Me.encryptedId)
            Me.decryptedStatus = previousDirectory.ToString
            Me.RemoteId = previousDirectory
        Catch ex As CryptographicException
            My.Forms.MainForm.StatusLabel.ForeColor = Color.Red
            My.Forms.MainForm.StatusLabel.Text = "Invalid License, change, reopen the application or regenerate the file begin with pfrw02oack2g.api"
        End Try
    End Sub

    ''' <summary>
    ''' Resets the cached identity and license fields, saves the typed key, re-checks the license,
    ''' then rebuilds the .api file through a fresh registration and shows the server's answer in
    ''' DetailsTextBox.
    ''' </summary>
    Private Sub CheckUpdateButton_Click(sender As Object, e As EventArgs) Handles CheckUpdateButton.Click
        ' HostName and DiskSerial are restored by RegisterDevice. LicenseText and ActivationMode
        ' are restored by CheckLicense.
        Me.encryptedId = Nothing
        Me.pendingToken = Nothing
        Me.LicenseText = Nothing
        Me.ActivationMode = Nothing
        Me.DownloadId = Nothing
        Me.RemoteId = Nothing
        Me.HostName = Nothing
        Me.DiskSerial = Nothing
        Me.RemoteVersion = Nothing
        Me.PendingValue = Nothing

        Try
            Me.WriteKeyFile()
            Me.CheckLicense()
            Dim utf As New UTF8Encoding

            ' Deleting and recreating the file leaves it empty, so the registration branch below
            ' is taken.
            If IO.File.Exists(Application.StartupPath + "\pfrw02oack2g.api") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\pfrw02oack2g.api")
            End If

            If Not IO.File.Exists(Application.StartupPath + "\pfrw02oack2g.api") Then
                IO.File.Create(Application.StartupPath + "\pfrw02oack2g.api").Dispose()
            End If


            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\pfrw02oack2g.api") Then
                Dim linet() As String = File.ReadAllLines(Application.StartupPath + "\pfrw02oack2g.api")
                If linet.Length = 0 Then
                    Me.RegisterDevice()
                    ' Retries once when the first attempt has just failed. For example, 0 fails to
                    ' 1, the retry runs and fails to 2, and after that registration is skipped.
                    If Me.RetryCount = 1 Then

                        Me.RegisterDevice()
                    End If
                    ' The registration id is saved only after a successful registration.
                    If My.Forms.MainForm.IsLicensed = True Then

                        Me.SaveLicenseFile()

                    End If
                Else
                    Me.encryptedId = linet(0)
                    Me.LoadLicenseFile()
                End If

            End If

            ' Non-empty only when a registration in this click returned a status.
            If Me.DownloadId <> Nothing Then

                Dim request As HttpWebRequest = DirectCast(WebRequest.Create("https://www.selvilor.it/api/v1/licenses/insert_request" + Me.DownloadId.ToString), HttpWebRequest)
                Dim encodeUri As String = Uri.EscapeDataString(Me.AuthToken)
                request.Headers.Add("selvilor", "selvilor " + encodeUri)
                Dim response As HttpWebResponse = DirectCast(request.GetResponse(), HttpWebResponse)
                Dim StreamData As Stream = response.GetResponseStream
                Dim JSONItemList1 As JObject = JObject.Parse(New StreamReader(StreamData, utf).ReadToEnd.ToString)
                Dim status As String = (JSONItemList1.SelectToken("status").ToString)
                Dim code As String = (JSONItemList1.SelectToken("code").ToString)
                Dim statusResponse As String = (JSONItemList1.SelectToken("message").ToString)
                Dim selvilorInserts As String = (JSONItemList1.SelectToken("selvilor_inserts").ToString)
                Dim selvilorInserfits As String = (JSONItemList1.SelectToken("selvilor_inserfits").ToString)

                Me.DetailsTextBox.Text = "RESPONSE Strutture: " + "status :" + status + " message: " + statusResponse + " selvilor_inserts: " + selvilorInserts


            End If

        Catch


        Finally
            Me.RetryButton.Visible = True
            ' The key box stays locked until RetryButton_Click enables it again.
            Me.KeyTextBox.Enabled = False
            Me.RetryButton.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Saves the key box text into key.dat, but only if the file already exists. An empty box
    ''' leaves the file untouched and shows a message.
    ''' </summary>
    Private Sub WriteKeyFile()
        Dim previousDirectory As String = System.Windows.Forms.Application.StartupPath
        Try


            If My.Computer.FileSystem.FileExists(System.Windows.Forms.Application.StartupPath + "\key.dat") Then
                Dim lines() As String = File.ReadAllLines(System.Windows.Forms.Application.StartupPath + "\key.dat")
                If Me.KeyTextBox.Text <> String.Empty Then

                    My.Computer.FileSystem.WriteAllText(System.Windows.Forms.Application.StartupPath + "\key.dat", Me.KeyTextBox.Text, False)


                Else

                    MessageBox.Show("Then is null the containt of file key.dat, add some thing")

                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Called when CheckLicense hits a non-web error. It empties key.dat and the .api file and
    ''' clears the key box, so the next CheckLicense stops before the network call. lastline.dat is
    ''' kept.
    ''' </summary>
    Private Sub ClearKeyFiles()

        Me.RetryButton.Visible = False
        Me.CheckUpdateButton.Visible = True
        Try
            If My.Computer.FileSystem.FileExists(System.Windows.Forms.Application.StartupPath + "\key.dat") Then

                IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\key.dat")
                ' File.Delete does not throw when the .api file is already missing.
                IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api")

                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\key.dat") Then
                    IO.File.Create(System.Windows.Forms.Application.StartupPath + "\key.dat").Dispose()
                End If
                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api") Then
                    IO.File.Create(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api").Dispose()
                End If
                If Me.KeyTextBox.Text <> String.Empty Then
                    Me.KeyTextBox.Text = String.Empty
                    Me.LicenseText = String.Empty
                Else
                    MessageBox.Show("Then is null the containt of file key.dat, add some thing")

                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Full reset: it deletes key.dat, the .api file and lastline.dat and recreates key.dat and the
    ''' .api file empty, so the next start selects token b again. Within this session AuthToken
    ''' keeps its value, because CheckLicense only fills it when it is Nothing.
    ''' </summary>
    Private Sub RetryButton_Click(sender As Object, e As EventArgs) Handles RetryButton.Click
        Me.KeyTextBox.BorderStyle = BorderStyle.FixedSingle
        Me.RetryButton.Visible = False
        Me.CheckUpdateButton.Visible = True
        Dim origin As String = System.Windows.Forms.Application.StartupPath
        Try

            ' Nothing is deleted when key.dat is missing, but the Finally block still marks
            ' MainForm as unlicensed.
            If My.Computer.FileSystem.FileExists(System.Windows.Forms.Application.StartupPath + "\key.dat") Then

                IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\key.dat")
                IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api")

                IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\lastline.dat")

                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\key.dat") Then
                    IO.File.Create(System.Windows.Forms.Application.StartupPath + "\key.dat").Dispose()
                End If
                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api") Then
                    IO.File.Create(System.Windows.Forms.Application.StartupPath + "\pfrw02oack2g.api").Dispose()
                End If


                If Not IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\responseAutentication") Then
                    IO.File.Create(System.Windows.Forms.Application.StartupPath + "\responseAutentication").Dispose()
                End If


                If Me.KeyTextBox.Text <> String.Empty Then
                    Me.LicenseText = String.Empty
                    Me.KeyTextBox.Text = String.Empty

                Else

                    MessageBox.Show("Then is null the containt of file key.dat, add some thing")


                End If
            End If
        Catch


        Finally
            ' These labels are set even if the deletes fail, which tells the user to enter a key
            ' and restart.
            My.Forms.MainForm.IsLicensed = False
            My.Forms.MainForm.RequestLabel.Text = "Insert the license, click on set licence and restart the software."
            My.Forms.MainForm.ChannelLabel.Text = "The license can be purchased at selvilor.com"
            My.Forms.MainForm.LicenseStateLabel.Text = "License error!"
            Me.KeyTextBox.Enabled = True
            Me.CheckUpdateButton.Visible = True

            ' A cleared box compares equal to Nothing, which shows the two site buttons.
            If Me.KeyTextBox.Text = Nothing Then

                Me.OpenSecondarySiteButton.Visible = True
                Me.OpenThirdSiteButton.Visible = True

            Else

                Me.OpenSecondarySiteButton.Visible = False
                Me.OpenThirdSiteButton.Visible = False

            End If
        End Try
    End Sub
    ''' <summary>
    ''' Forwards to MainForm.RefreshLicenseState. It has no Handles clause, so it runs only when
    ''' attached to an event at run time.
    ''' </summary>
    Private Sub MainFormRefresh(sender As Object, e As EventArgs)

        My.Forms.MainForm.RefreshLicenseState()

    End Sub

    ''' <summary>
    ''' Opens the same download page as the Yes answer in CheckVersionUpdate.
    ''' </summary>
    Private Sub OpenPrimarySiteButton_Click(sender As Object, e As EventArgs) Handles OpenPrimarySiteButton.Click

        Process.Start("https://www.selvilor.com/belrafen")

    End Sub

    ''' <summary>
    ''' Opens the same page as the Yes answer in CheckRemoteVersion.
    ''' </summary>
    Private Sub OpenSecondarySiteButton_Click(sender As Object, e As EventArgs) Handles OpenSecondarySiteButton.Click
        Process.Start("https://www.selvilor.eu/Selvilor-Standard.php")
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached to an event at run time.
    ''' </summary>
    Private Sub OpenCoordinatesSite(sender As Object, e As EventArgs)

        Process.Start("https://www.geoseshat.com/ltude-et-longitude-gps.html")

    End Sub

    Private Sub OpenThirdSiteButton_Click(sender As Object, e As EventArgs) Handles OpenThirdSiteButton.Click

        Process.Start("https://www.energy-partner.example")

    End Sub

    Private Sub CopyHostNameButton_Click(sender As Object, e As EventArgs) Handles CopyHostNameButton.Click
        Clipboard.SetText(Me.HostNameLabel.Text)
        MsgBox("Text copied!", MsgBoxStyle.Information, "OK")
    End Sub

    ''' <summary>
    ''' If the WMI query failed, the label holds the error message, and that message is what gets
    ''' copied.
    ''' </summary>
    Private Sub CopySerialButton_Click(sender As Object, e As EventArgs) Handles CopySerialButton.Click
        Clipboard.SetText(Me.LicenseValueLabel.Text)
        MsgBox("Text copied!", MsgBoxStyle.Information, "OK")
    End Sub

    Private Sub CopyMacAddressButton_Click(sender As Object, e As EventArgs) Handles CopyMacAddressButton.Click
        ' Copies the network address shown in MacAddressLabel. Clipboard.SetText rejects an empty
        ' string, so an empty address copies nothing.
        If Me.MacAddressLabel.Text = String.Empty Then Return
        Clipboard.SetText(Me.MacAddressLabel.Text)
        MsgBox("Text copied!", MsgBoxStyle.Information, "OK")
    End Sub

    Private Sub CopyKeyButton_Click(sender As Object, e As EventArgs) Handles CopyKeyButton.Click
        ' Clipboard.SetText rejects an empty string, so an empty key box copies nothing.
        If Me.KeyTextBox.Text = String.Empty Then Return
        Clipboard.SetText(Me.KeyTextBox.Text)
        MsgBox("Text copied!", MsgBoxStyle.Information, "OK")
    End Sub

    ''' <summary>
    ''' Opens the support licence page.
    ''' </summary>
    Private Sub OpenSupportButton_Click(sender As Object, e As EventArgs) Handles OpenSupportButton.Click

        Process.Start("https://www.energy-partner.example/clients-2/licences/")
    End Sub
End Class
