' Test Post and Post Data (frmMain, the program's service client) and the WCF client of the library
' BradaTor.PTSAR_ServiceReference, both against the MIROLIX service stand-in.
Public Class MirolixServiceTests
    ''' <summary>
    ''' Each call builds a new client with a plain BasicHttpBinding aimed at MirolixUrl, so no
    ''' binding or address from a config file takes part.
    ''' </summary>
    Private Shared Function Client() As Global.BradaTor.PTSAR_ServiceReference.MIROLIX_ARSoapClient
        ' A form leaves the WinForms synchronization context on this thread. Mono's WCF posts its
        ' replies to it, and this thread, blocked in the call, would never take them.
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Return New Global.BradaTor.PTSAR_ServiceReference.MIROLIX_ARSoapClient(New ServiceModel.BasicHttpBinding(), New ServiceModel.EndpointAddress(MirolixUrl))
    End Function

    ''' <summary>
    ''' Builds the cAuthentication header from the shared test user name and the given password; the
    ''' tests pass "wrong" to get the refusal.
    ''' </summary>
    Private Shared Function Credentials(password As String) As Global.BradaTor.PTSAR_ServiceReference.cAuthentication
        Return New Global.BradaTor.PTSAR_ServiceReference.cAuthentication With {.UserName = MirolixUser, .Password = password}
    End Function

    ''' <summary>
    ''' Fills the user name, password and XML boxes of a shown form, clicks the button chosen by the
    ''' caller and returns whatever the XML box then holds, which is where the form shows the
    ''' service's reply or fault.
    ''' </summary>
    Private Shared Function Click(button As Func(Of frmMain, Button), xml As String, password As String) As String
        ' Under Mono the settings provider reads the entry program's config, here the test host's,
        ' so the service address that BradaTor.exe.config gives the program is set here.
        Global.BradaTor.My.MySettings.Default("BradaTor_q_MIROLIX_AR") = MirolixUrl
        Using form As frmMain = ShownForm()
            form.txtMirolixUserName.Text = MirolixUser
            form.txtMirolixPassword.Text = password
            form.txtXML.Text = xml
            ' The box is read as soon as PerformClick returns, so these tests rely on the click
            ' handler having finished the service call by then.
            button(form).PerformClick()
            Return form.txtXML.Text
        End Using
    End Function

    <Fact>
    Public Sub TestPostChecksTheXmlAndStoresNothing()
        ' Each test posts under its own system ID, such as TP-1 here, so readings stored by one
        ' test cannot change what another test reads back.
        Dim reply As String = Click(Function(f) f.btnTestPost, OneReading("TP-1", "12.5", "2026-11-30T00:00:00"), MirolixPassword)
        Assert.Contains("would store 1 reading(s) for system(s) TP-1", reply)
        Using library = Client()
            ' A test post stores nothing, so asking for the last date of TP-1 afterwards must fail
            ' with a fault.
            Assert.Throws(Of ServiceModel.FaultException)(Function() library.GetLastMeterDate(Credentials(MirolixPassword), "TP-1"))
        End Using
    End Sub

    <Fact>
    Public Sub PostDataStoresTheReadingsThatTheLibraryReadsBack()
        Dim reply As String = Click(Function(f) f.btnPostData, OneReading("PD-1", "345.75", "2026-11-30T00:00:00"), MirolixPassword)
        Assert.Equal("Stored 1 reading(s) for system(s) PD-1.", reply)
        Using library = Client()
            Assert.Equal("2026-11-30T00:00:00", library.GetLastMeterDate(Credentials(MirolixPassword), "PD-1"))
            ' 345.75 is 345 plus three quarters and is exact in binary, so comparing Doubles for
            ' equality is sound here.
            Assert.Equal(345.75, library.GetMeterValue(Credentials(MirolixPassword), "PD-1", 2026, 11, 30))
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordShowsTheServiceFaultInTheXmlBox()
        Dim reply As String = Click(Function(f) f.btnPostData, OneReading("WP-1", "1", "2026-11-30T00:00:00"), "wrong")
        ' The fault text itself ends up in the XML box. The fault on reading WP-1 back shows that
        ' nothing was stored.
        Assert.StartsWith("Authentication failed", reply)
        Using library = Client()
            Assert.Throws(Of ServiceModel.FaultException)(Function() library.GetLastMeterDate(Credentials(MirolixPassword), "WP-1"))
        End Using
    End Sub

    <Fact>
    Public Sub LibraryTestPostsAndPostsOnlyWithTheRightPassword()
        Using library = Client()
            Assert.Equal("Test OK, nothing stored: would store 1 reading(s) for system(s) LB-1.", library.testpostdata(Credentials(MirolixPassword), OneReading("LB-1", "7.25", "2026-10-15T00:00:00")))
            Assert.Equal("Stored 1 reading(s) for system(s) LB-1.", library.postdata(Credentials(MirolixPassword), OneReading("LB-1", "7.25", "2026-10-15T00:00:00")))
        End Using
        Using library = Client()
            ' The fault string from the service becomes the message of the FaultException, so the
            ' test checks it there.
            Dim refused = Assert.Throws(Of ServiceModel.FaultException)(Function() library.postdata(Credentials("wrong"), OneReading("LB-2", "1", "2026-10-15T00:00:00")))
            Assert.StartsWith("Authentication failed", refused.Message)
        End Using
    End Sub

    <Fact>
    Public Sub LibraryGetLastMeterDateGivesTheLatestReading()
        Using library = Client()
            ' The November reading is posted before the October one, so getting November back
            ' shows that the latest date wins, not the last post.
            library.postdata(Credentials(MirolixPassword), OneReading("LD-1", "9.5", "2026-11-15T00:00:00"))
            library.postdata(Credentials(MirolixPassword), OneReading("LD-1", "7.25", "2026-10-15T00:00:00"))
            Assert.Equal("2026-11-15T00:00:00", library.GetLastMeterDate(Credentials(MirolixPassword), "LD-1"))
        End Using
    End Sub

    <Fact>
    Public Sub LibraryGetMeterValueGivesThatDaysReadingOnly()
        Using library = Client()
            library.postdata(Credentials(MirolixPassword), OneReading("MV-1", "7.25", "2026-10-15T00:00:00"))
            Assert.Equal(7.25, library.GetMeterValue(Credentials(MirolixPassword), "MV-1", 2026, 10, 15))
        End Using
        Using library = Client()
            ' Only 2026-10-15 holds a reading, so asking for the 16th must fault instead of
            ' falling back to the nearest day.
            Assert.Throws(Of ServiceModel.FaultException)(Function() library.GetMeterValue(Credentials(MirolixPassword), "MV-1", 2026, 10, 16))
        End Using
    End Sub
End Class
