' The ARData XML that frmMain builds from the rows of a query.
Public Class ARDataTests
    <Fact>
    Public Sub EachSourceRowBecomesItsOwnSystemWithItsNestedReading()
        Dim source As New DataTable()
        source.Columns.Add("SystemID", GetType(String))
        source.Columns.Add("SystemType", GetType(String))
        source.Columns.Add("kwhRegistry", GetType(Double))
        source.Columns.Add("regDateTime", GetType(String))
        source.Rows.Add("S-1", "PV", 101.5, "2026-10-31 00:00:00")
        source.Rows.Add("S-2", "PV", 202.25, "2026-11-30 00:00:00")
        Dim filled As ARData
        Using form As New frmMain()
            ' FilledDataset is not public, so it is found by reflection among the instance methods
            ' and invoked on a constructed form with the table as its only argument; the result is
            ' cast to ARData, and the form is disposed right after.
            filled = CType(GetType(frmMain).GetMethod("FilledDataset", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {source}), ARData)
        End Using

        Dim ns As XNamespace = ARDataNamespace
        Dim systems As XElement() = XElement.Parse(filled.GetXml()).Elements(ns + "mirolixSystem").ToArray()
        Assert.Equal(2, systems.Length)
        For i As Integer = 0 To 1
            ' The child names are compared as an ordered array, so the test also fixes their order
            ' inside each system, not only their presence.
            Assert.Equal({"sysType", "sysID", "MonthlyData"}, systems(i).Elements().Select(Function(e) e.Name.LocalName).ToArray())
            Assert.Equal("PV", systems(i).Element(ns + "sysType").Value)
            Assert.Equal(source.Rows(i)("SystemID"), systems(i).Element(ns + "sysID").Value)
            ' Exactly one reading under each system: a broken key link moves or drops it.
            Dim reading As XElement = systems(i).Elements(ns + "MonthlyData").Single().Elements(ns + "PVmonthlyData").Single()
            ' Both sides are Decimal, so 101.5 from the Double column equals any XML spelling of
            ' the same value, such as "101.50", because Decimal equality ignores trailing zeros.
            Assert.Equal(CDec(source.Rows(i)("kwhRegistry")), Xml.XmlConvert.ToDecimal(reading.Element(ns + "kwhRegistry").Value))
            ' Only the DateTime part of the parsed offset value is compared, so "2026-10-31
            ' 00:00:00" must come back as the same clock time; any offset written in the XML is
            ' dropped, not converted.
            Assert.Equal(CDate(source.Rows(i)("regDateTime")), Xml.XmlConvert.ToDateTimeOffset(reading.Element(ns + "regDateTime").Value).DateTime)
        Next
    End Sub
End Class
