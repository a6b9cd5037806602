''' <summary>
''' Tests that drive Form1 by finding its controls by name, setting them, clicking its buttons and
''' checking what the form writes. Each test instance gets its own random temporary folder, which is
''' also made the current directory and holds the profile store named by an environment variable.
''' Button1 is expected to write the profile XML into that folder. Button4 and Button2 are expected
''' to also add it to the store, which Stored polls for. The last test checks how the two connection
''' check boxes depend on each other.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()
    ''' <summary>
    ''' A fresh random folder per test instance keeps files from one test out of another's
    ''' assertions.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private Shared ReadOnly ns As XNamespace = "http://www.microsoft.com/networking/WLAN/profile/v1"

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
        IO.Directory.SetCurrentDirectory(folder)
        ' Stored reads imported profiles from this store subfolder, and the import test expects it
        ' to be absent until an import runs.
        Environment.SetEnvironmentVariable("WLAN_PROFILE_STORE", IO.Path.Combine(folder, "store"))
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' The search includes nested controls; if no control has the name, index 0 throws
        ' IndexOutOfRangeException and the test fails.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' With pick False every option is off, and the first row expects "manual", "WPA" and "TKIP".
    ''' With pick True it expects "auto", "WPA2" and "AES".
    ''' </summary>
    <Theory>
    <InlineData(False, "false", "manual", "false", "WPA", "TKIP", "false")>
    <InlineData(True, "true", "auto", "true", "WPA2", "AES", "true")>
    Public Sub JustCreateWritesTheProfileThatTheFormDescribes(ByVal pick As Boolean, ByVal nonBroadcast As String,
            ByVal mode As String, ByVal autoSwitch As String, ByVal auth As String, ByVal cipher As String, ByVal cache As String)
        ' The ampersand, apostrophe, angle brackets and quotes must come back unchanged after the
        ' XML load, and the file name keeps them as typed.
        Find(Of TextBox)("profile_name").Text = "Tom & Jerry's"
        Find(Of TextBox)("ssid").Text = "<Lab> ""Guest"""
        Find(Of RadioButton)("nonbroadcast").Checked = pick
        Find(Of CheckBox)("connection_mode").Checked = pick
        Find(Of CheckBox)("auto_switch").Checked = pick
        Find(Of RadioButton)("wpa2").Checked = pick
        Find(Of RadioButton)("aes").Checked = pick
        Find(Of CheckBox)("save_login").Checked = pick

        Find(Of Button)("Button1").PerformClick()

        Dim path As String = IO.Path.Combine(folder, "Tom & Jerry's.xml")
        Dim profile As XElement = XDocument.Load(path).Root
        Assert.Equal(ns + "WLANProfile", profile.Name)
        Assert.Equal("Tom & Jerry's", profile.Element(ns + "name").Value)
        Assert.Equal("<Lab> ""Guest""", profile.Descendants(ns + "SSID").Elements(ns + "name").Single().Value)
        Assert.Equal(nonBroadcast, profile.Descendants(ns + "nonBroadcast").Single().Value)
        Assert.Equal(mode, profile.Element(ns + "connectionMode").Value)
        Assert.Equal(autoSwitch, profile.Element(ns + "autoSwitch").Value)
        Assert.Equal(auth, profile.Descendants(ns + "authentication").Single().Value)
        Assert.Equal(cipher, profile.Descendants(ns + "encryption").Single().Value)
        Dim oneX As XNamespace = "http://www.microsoft.com/networking/OneX/v1"
        ' cacheUserData is in a second namespace, so a lookup with ns alone would not find it.
        Assert.Equal(cache, profile.Descendants(oneX + "cacheUserData").Single().Value)
        Assert.Equal(CurDir() & "\Tom & Jerry's.xml", Find(Of TextBox)("file_name").Text)
    End Sub

    ' Shell does not wait for netsh (stubs/netsh, first on PATH), so the store is polled for a while.
    Private Function Stored(ByVal profileName As String) As String
        Dim path As String = IO.Path.Combine(folder, "store", profileName & ".xml")
        Dim waited As New Stopwatch()
        waited.Start()
        ' The loop checks every 100 ms for up to about 20 seconds. If the file never appears,
        ' ReadAllText throws and the test fails.
        Do Until IO.File.Exists(path) OrElse waited.Elapsed.TotalSeconds > 20
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.ReadAllText(path)
    End Function

    <Fact>
    Public Sub CreateAndImportAddsTheCreatedProfileToTheStore()
        Find(Of TextBox)("profile_name").Text = "Office Net"
        Find(Of TextBox)("ssid").Text = "office"
        Find(Of Button)("Button4").PerformClick()
        ' The stored copy must match the text of the file Button4 wrote in the folder.
        Assert.Equal(IO.File.ReadAllText(IO.Path.Combine(folder, "Office Net.xml")), Stored("Office Net"))
    End Sub

    <Fact>
    Public Sub ImportAddsTheProfileNamedInTheStep2Box()
        Find(Of TextBox)("profile_name").Text = "Home"
        Find(Of Button)("Button1").PerformClick()
        ' Button1 alone must not import anything, so the store folder still does not exist at this
        ' point.
        Assert.False(IO.Directory.Exists(IO.Path.Combine(folder, "store")))
        Find(Of Button)("Button2").PerformClick()
        Assert.Equal(IO.File.ReadAllText(IO.Path.Combine(folder, "Home.xml")), Stored("Home"))
    End Sub

    <Fact>
    Public Sub ConnectAutomaticallyGovernsTheMorePreferredNetworkBox()
        Dim connect As CheckBox = Find(Of CheckBox)("connection_mode")
        Dim preferred As CheckBox = Find(Of CheckBox)("auto_switch")
        connect.Checked = True
        Assert.True(preferred.Enabled)
        ' Checking preferred and then clearing connect shows that turning off connect both
        ' unchecks and disables it.
        preferred.Checked = True
        connect.Checked = False
        Assert.False(preferred.Checked)
        Assert.False(preferred.Enabled)
    End Sub

End Class
