' Start, Find File, Set Path and Save, each through frmMain as the program builds it.
Public Class ProgramTests
    <Fact>
    Public Sub StartShowsTabsVersionLogoDisclaimerAndIcon()
        Using form As frmMain = ShownForm()
            Assert.Equal("MIROLIX AR Upload", form.Text)
            Assert.Equal({"Upload", "Settings", "About"}, form.tabFunctions.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            ' The expected text is read from the assembly's informational version attribute, so
            ' the test follows whatever version the build stamps in.
            Dim version As String = Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyInformationalVersionAttribute)(GetType(frmMain).Assembly).InformationalVersion
            Assert.Equal(version, form.txtProgramVersion.Text)
            Assert.NotNull(form.picGalravioLogo.Image)
            Assert.Contains("warranty", form.rtbDisclaimer.Text)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub FindFileStartsInTheDefaultPathAndLoadsTheChosenFile()
        ' A fresh random folder under the temp path keeps the file name "reading.xml" from meeting
        ' a file left by another run.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim file As String = IO.Path.Combine(folder, "reading.xml")
        IO.File.WriteAllText(file, OneReading("FF-1", "1.5", "2026-11-30T00:00:00"))
        Using form As frmMain = ShownForm()
            form.txtDefaultFilePath.Text = folder
            ' Only the bare name is typed, so the file is found only if the dialog opened in folder.
            AnswerNextDialog(form,
                Sub(dialog)
                    ' The filter takes a control whose type is exactly ComboBox with an editable
                    ' drop-down, which excludes any combo box of a derived type in the dialog.
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = "reading.xml"
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                End Sub)
            form.btnFindFile.PerformClick()
            ' The path box must hold the full path, although only the bare name was typed in the
            ' dialog.
            Assert.Equal(file, form.txtUploadFilePath.Text)
            ' The XML box must show the file's whole text unchanged.
            Assert.Equal(IO.File.ReadAllText(file), form.txtXML.Text)
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub SetPathPutsTheChosenFolderInTheDefaultPath()
        ' Mono's folder dialog finds a starting folder only below the home folder.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), IO.Path.GetRandomFileName())).FullName
        ' A child folder is made so that the dialog can start on it and still have a parent inside
        ' the created folder to move to.
        Dim inner As String = IO.Directory.CreateDirectory(IO.Path.Combine(folder, "inner")).FullName
        Using form As frmMain = ShownForm()
            form.tabFunctions.SelectedTab = form.tabPgSettings
            form.txtDefaultFilePath.Text = inner
            ' The dialog opens on inner; choosing its parent must land in the box.
            AnswerNextDialog(form,
                Sub(dialog)
                    Dim tree As TreeView = dialog.Controls.OfType(Of TreeView)().First()
                    ' The starting node is taken from the tree's selection, so this works only if
                    ' the dialog opened on inner.
                    tree.SelectedNode = tree.SelectedNode.Parent
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End Sub)
            form.btnSetPath.PerformClick()
            ' Expecting folder rather than inner shows that the box takes the dialog's choice and
            ' not its own earlier text.
            Assert.Equal(folder, form.txtDefaultFilePath.Text)
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub SaveWritesTheSettingsTabToTheUserSettings()
        ' A new GUID without hyphens makes every saved value unique to this run, so values left
        ' from an earlier run cannot pass the checks.
        Dim stamp As String = Guid.NewGuid().ToString("N")
        Using form As frmMain = ShownForm()
            form.tabFunctions.SelectedTab = form.tabPgSettings
            ' Choosing Excel instead of SQL Server is what must come back as UseSQLSource False.
            form.rbExcel.Checked = True
            form.txtConnection.Text = "connection " & stamp
            form.txtSQL.Text = "SELECT " & stamp
            form.txtDefaultFilePath.Text = "/tmp/" & stamp
            form.txtMirolixUserName.Text = "user " & stamp
            form.txtMirolixPassword.Text = "pass " & stamp
            form.btnSave.PerformClick()
        End Using
        ' A new settings object reads the user settings file, as the next start does.
        Dim saved As New Global.BradaTor.My.MySettings()
        Assert.False(saved.UseSQLSource)
        Assert.Equal("connection " & stamp, saved.Connection)
        Assert.Equal("SELECT " & stamp, saved.SelectionSQL)
        Assert.Equal("/tmp/" & stamp, saved.XMLFilePathDefault)
        Assert.Equal("user " & stamp, saved.MIROLIXUsername)
        Assert.Equal("pass " & stamp, saved.MIROLIXUserPass)
    End Sub
End Class
