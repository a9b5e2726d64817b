' Pulls rows from SQL Server or an OLE DB source, using a connection string and query typed into
' the form, and turns them into a typed ARData dataset whose XML is shown in txtXML. It then sends
' that text to a web service, for real or as a test, with the user name and password from the
' form. Data flows btnCreateXML, LoadData, LoadDataFromSQL or LoadDataFromXL, FilledDataset,
' GetXml, txtXML, then btnPostData or btnTestPost. txtXML is the shared state: it holds the
' request text, then is overwritten by the service reply or by error text. Failures never throw
' out of these paths; the message and stack trace land in txtXML in place of XML.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class frmMain
    ' local class for updated client to disable keep-alive connections
    Private Class cMIROLIXClientWrapper
        Inherits com.galravio_mirolix.ar.MIROLIX_AR

        ''' <summary>
        ''' Every request this proxy creates has KeepAlive switched off, so each call opens its own
        ''' connection. DirectCast throws InvalidCastException if the base request is not an
        ''' HttpWebRequest.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As Uri) As Net.WebRequest
            Dim request As Net.HttpWebRequest = DirectCast(MyBase.GetWebRequest(uri), Net.HttpWebRequest)
            request.KeepAlive = False
            Return request
        End Function
    End Class
    ''' <summary>
    ''' Column positions in the query result, not names, so the SELECT must return its columns in
    ''' this order. FilledDataset reads only positions 0 to 3.
    ''' </summary>
    Private Enum TableColumns
        SystemID = 0
        SystemType = 1
        kwhRegistry = 2
        regDateTime = 3
        kwAcOutput = 4
        avgTempInF = 5
        avgWindSpeedInMPH = 6
        avgIrradiance = 7
        CurrentInclination = 8
        CurrentAzimuth = 9
    End Enum

    ''' <summary>
    ''' The credentials object must be attached to the proxy before postdata is called. The reply
    ''' string, or the exception text on failure, replaces the XML that was just sent.
    ''' </summary>
    Private Sub PostToMirolix(ByVal xmlstring As String)
        Dim cptsClient As New cMIROLIXClientWrapper()
        Dim auth As New com.galravio_mirolix.ar.cAuthentication
        With auth
            .UserName = txtMirolixUserName.Text
            .Password = txtMirolixPassword.Text
        End With
        Try
            With cptsClient
                .cAuthenticationValue = auth
                txtXML.Text = .postdata(xmlstring)
            End With

        Catch ex As Exception
            txtXML.Text = ex.Message & vbNewLine & ex.StackTrace
        Finally
            Try
                cptsClient = Nothing
                auth = Nothing
            Catch ex As Exception
                txtXML.Text = ex.Message
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors PostToMirolix step for step, except that it calls testpostdata.
    ''' </summary>
    Private Sub TestPostToMirolix(ByVal xmlstring As String)
        Dim cptsClient As New cMIROLIXClientWrapper()
        Dim auth As New com.galravio_mirolix.ar.cAuthentication
        With auth
            .UserName = txtMirolixUserName.Text
            .Password = txtMirolixPassword.Text
        End With


        Try
            With cptsClient
                .cAuthenticationValue = auth
                txtXML.Text = .testpostdata(xmlstring)
            End With

        Catch ex As Exception
            txtXML.Text = ex.Message & vbNewLine & ex.StackTrace
        Finally
            Try
                cptsClient = Nothing
                auth = Nothing
            Catch ex As Exception
                txtXML.Text = ex.Message
            End Try
        End Try
    End Sub

    Private Sub btnFindFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFindFile.Click
        Dim OpenFileDialogBox As New OpenFileDialog()
        With OpenFileDialogBox
            .Title = "Select an AR input file"
            ' IIf evaluates both branches, and C:\ is used only when Text is Nothing.
            .InitialDirectory = CStr(IIf(IsNothing(txtDefaultFilePath.Text), "C:\", txtDefaultFilePath.Text))
            ' The "Text Files" label lists only the *.xml pattern, so only .xml files are offered.
            .Filter = "Text Files|*.xml"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtUploadFilePath.Text = .FileName
                Dim sr As New System.IO.StreamReader(.FileName)
                ' The whole file goes into txtXML, which is the text the post buttons send.
                txtXML.Text = sr.ReadToEnd()
                sr.Close()
            End If
        End With
    End Sub

    Private Sub btnTestPost_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTestPost.Click
        TestPostToMirolix(txtXML.Text)
    End Sub

    Private Sub btnPostData_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPostData.Click
        PostToMirolix(txtXML.Text)
    End Sub
    ''' <summary>
    ''' Clearing the box and calling Refresh repaints it empty before a possibly slow query runs.
    ''' When the SQL Server radio button is unchecked, the OLE DB path is taken.
    ''' </summary>
    Public Function LoadData() As String
        txtXML.Clear()
        Refresh()
        If rbSQLServer.Checked Then
            Return LoadDataFromSQL()
        Else
            Return LoadDataFromXL()
        End If

    End Function

    ''' <summary>
    ''' Both loaders share txtConnection and txtSQL. They return either XML or an error message, and
    ''' the caller cannot tell which by type.
    ''' </summary>
    Public Function LoadDataFromSQL() As String
        Dim TmpSQLConnection As SqlConnection = Nothing
        Dim TmpSQLCommand As New SqlCommand
        Dim TmpSQLDataAdapter As SqlDataAdapter
        Dim TmpSQLDataTable As DataTable
        Try
            TmpSQLConnection = New SqlConnection(txtConnection.Text)
            TmpSQLCommand.CommandText = txtSQL.Text
            TmpSQLCommand.Connection = TmpSQLConnection
            TmpSQLDataAdapter = New SqlDataAdapter(TmpSQLCommand)
            TmpSQLDataTable = New DataTable

            TmpSQLConnection.Open()
            TmpSQLDataAdapter.Fill(TmpSQLDataTable)
            Return FilledDataset(TmpSQLDataTable).GetXml
        Catch ex As Exception
            Return ex.Message & vbNewLine & ex.StackTrace
        Finally
            ' Ensure the database is properly closed
            If TmpSQLConnection IsNot Nothing AndAlso TmpSQLConnection.State <> ConnectionState.Closed Then
                TmpSQLConnection.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Identical to LoadDataFromSQL, but it goes through OLE DB, so the connection string must name
    ''' an OLE DB provider.
    ''' </summary>
    Public Function LoadDataFromXL() As String

        Dim TmpXlConnection As OleDbConnection = Nothing
        Dim TmpXlCommand As New OleDbCommand
        Dim TmpXlDataAdapter As OleDbDataAdapter
        Dim TmpXlDataTable As DataTable

        Try
            TmpXlConnection = New OleDbConnection(txtConnection.Text)
            TmpXlCommand.CommandText = txtSQL.Text
            TmpXlCommand.Connection = TmpXlConnection
            TmpXlDataAdapter = New OleDbDataAdapter(TmpXlCommand)
            TmpXlDataTable = New DataTable
            TmpXlConnection.Open()
            TmpXlDataAdapter.Fill(TmpXlDataTable)
            Return FilledDataset(TmpXlDataTable).GetXml
        Catch ex As Exception
            Return ex.Message & vbNewLine & ex.StackTrace
        Finally
            ' Ensure the database is properly closed
            If TmpXlConnection IsNot Nothing AndAlso TmpXlConnection.State <> ConnectionState.Closed Then
                TmpXlConnection.Close()
            End If
        End Try


    End Function


    ''' <summary>
    ''' Each source row makes one mirolixSystem row, one MonthlyData row and one PVmonthlyData row.
    ''' Repeated sysID values are not merged and produce separate system entries. An empty table
    ''' gives a dataset with no rows.
    ''' </summary>
    Private Function FilledDataset(ByVal TempTable As DataTable) As ARData
        Dim i As Integer
        Dim TempDataset As New ARData
        Dim TempMParentRow As ARData.MonthlyDataRow
        Dim TempParentTable As ARData.MonthlyDataDataTable
        Dim TempChildRow As ARData.PVmonthlyDataRow
        Dim TempChildTable As ARData.PVmonthlyDataDataTable
        Dim TempPTSSYSRow As ARData.mirolixSystemRow
        Dim TempPTSSYSTable As ARData.mirolixSystemDataTable

        ' One pass per source row. For example, three rows give three system rows, three
        ' MonthlyData rows and three PVmonthlyData rows, each chained to the rows made in the same
        ' pass.
        For i = 0 To TempTable.Rows.Count - 1
            Dim TempRow As DataRow = TempTable.Rows(i)

            TempPTSSYSTable = TempDataset.mirolixSystem
            TempPTSSYSRow = TempPTSSYSTable.NewptsSystemRow
            ' CType throws InvalidCastException on a DBNull cell. The exception reaches the
            ' loader's Catch, and txtXML then shows the error.
            TempPTSSYSRow.sysID = CType(TempRow.Item(TableColumns.SystemID), String)
            TempPTSSYSRow.sysType = CType(TempRow.Item(TableColumns.SystemType), String)

            TempPTSSYSTable.Rows.Add(TempPTSSYSRow)

            ' The relation names must match those defined in ARData. An unknown name returns
            ' Nothing, and reading ChildTable then fails.
            TempParentTable = CType(TempPTSSYSTable.ChildRelations("mirolixSystem_MonthlyData").ChildTable, _
                                    ARData.MonthlyDataDataTable)
            TempChildTable = CType(TempParentTable.ChildRelations("MonthlyData_PVmonthlyData").ChildTable, _
                                   ARData.PVmonthlyDataDataTable)

            ' Get new parent table row for foreign key link 
            ' in the child table rows. 
            TempMParentRow = TempParentTable.NewMonthlyDataRow

            ' Setting the parent row fills the foreign key before the row is added, so the
            ' relation constraint holds on Add.
            TempMParentRow.mirolixSystemRow = TempPTSSYSRow

            TempParentTable.Rows.Add(TempMParentRow)

            ' Get a new reference in memory to a typed row.
            TempChildRow = TempChildTable.NewPVmonthlyDataRow

            With TempChildRow
                ' Converting a string cell to Decimal or Date uses the current culture, so the
                ' same text can parse differently on another machine.
                .kwhRegistry = CType(TempRow.Item(TableColumns.kwhRegistry), Decimal)
                .regDateTime = CType(TempRow.Item(TableColumns.regDateTime), Date)

            End With
            ' Add foreign key field from parent table row.
            TempChildRow.MonthlyDataRow = TempMParentRow
            ' The child row is added only after its MonthlyData parent is in its table and linked,
            ' which keeps the nested order seen in GetXml.
            TempChildTable.Rows.Add(TempChildRow)
        Next


        Return TempDataset
    End Function

    Private Sub btnSetPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetPath.Click
        Dim SelectDir As New FolderBrowserDialog
        With SelectDir
            .Description = "Select the folder that holds the AR input MXL file(s)."
            ' The folder dialog falls back to the program's startup folder only when Text is
            ' Nothing.
            .SelectedPath = CStr(IIf(IsNothing(txtDefaultFilePath.Text), Application.StartupPath, txtDefaultFilePath.Text))
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtDefaultFilePath.Text = .SelectedPath
            End If

        End With
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the assembly's product version.
        txtProgramVersion.Text = Application.ProductVersion
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Persists My.Settings, so saved values are restored on the next start.
        My.Settings.Save()
    End Sub

    Private Sub tipConnectionString_Popup(sender As Object, e As PopupEventArgs) Handles tipConnectionString.Popup

    End Sub

    ''' <summary>
    ''' Whatever LoadData returns, XML or error text, becomes the text the post buttons send.
    ''' </summary>
    Private Sub btnCreateXML_Click(sender As Object, e As EventArgs) Handles btnCreateXML.Click
        txtXML.Text = LoadData()
    End Sub
End Class
