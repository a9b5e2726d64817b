' Create XML from SQL Server, through frmMain and the SQL Server stand-in, on the README's sample
' readings (stubs/SqlServer/readings.sql).
Public Class SqlServerTests
    Private Shared Function CreateXml(statement As String, Optional connection As String = SqlConnection) As String
        Using form As frmMain = ShownForm()
            form.rbSQLServer.Checked = True
            form.txtConnection.Text = connection
            form.txtSQL.Text = statement
            form.btnCreateXML.PerformClick()
            Return form.txtXML.Text
        End Using
    End Function

    <Fact>
    Public Sub CreateXmlTurnsEachRowIntoASystemWithItsReading()
        Using db As New Data.SqlClient.SqlConnection(SqlConnection)
            db.Open()
            Dim seed As New Data.SqlClient.SqlCommand("DROP TABLE IF EXISTS readings;" & IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "readings.sql")), db)
            seed.ExecuteNonQuery()
        End Using
        Dim xml As String = CreateXml("SELECT SystemID, SystemType, kwhRegistry, regDateTime FROM readings ORDER BY SystemID")
        Dim ns As XNamespace = ARDataNamespace
        Dim systems As XElement() = XElement.Parse(xml).Elements(ns + "mirolixSystem").ToArray()
        Assert.Equal({"PV-1001", "PV-1002"}, systems.Select(Function(s) s.Element(ns + "sysID").Value).ToArray())
        Assert.Equal({"1523.75", "987.5"}, systems.Select(Function(s) s.Element(ns + "MonthlyData").Element(ns + "PVmonthlyData").Element(ns + "kwhRegistry").Value).ToArray())
    End Sub

    <Fact>
    Public Sub AFailingStatementOrRowShowsItsErrorInTheXmlBox()
        Assert.Contains("no such table: nosuchtable", CreateXml("SELECT * FROM nosuchtable"))
        ' A connection string that cannot be read must not stop the program.
        Assert.StartsWith("Format of the initialization string", CreateXml("SELECT 1", "not a connection string"))
        ' A reading without a value cannot become a kwhRegistry, and the whole load stops.
        Assert.StartsWith("Conversion from type 'DBNull' to type 'Decimal'", CreateXml("SELECT 'PV-9', 'PV', NULL, '2026-11-30 00:00:00'"))
    End Sub
End Class
