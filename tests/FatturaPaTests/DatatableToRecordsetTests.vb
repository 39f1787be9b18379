''' <summary>
''' Checks that converting a DataTable to an ADODB recordset keeps the table name as DataMember, the
''' column names in order and each row's values, and leaves the cursor on the first record. An empty
''' table gives a recordset with its columns, no records and EOF already true. The assertions read
''' the recordset by moving its cursor, so each one depends on the MoveNext calls before it.
''' </summary>
Public Class DatatableToRecordsetTests

    <Fact>
    Public Sub DtToRecordset_CopiesColumnsAndRowsAndStandsOnFirstRecord()
        Dim dt As New DataTable("Esiti")
        dt.Columns.Add("IdSdi", GetType(Long))
        dt.Columns.Add("Filename", GetType(String))
        dt.Columns.Add("Data", GetType(DateTime))
        dt.Columns.Add("Importo", GetType(Decimal))
        dt.Rows.Add(101L, "a.xml", #1/2/2024#, 12.5D)
        dt.Rows.Add(102L, DBNull.Value, #3/4/2024#, 0D)

        Dim rs As ADODB.Recordset = FatturaPaDtoNetCOM.DatatableToRecordset.DtToRecordset(dt)

        Assert.Equal(2, rs.RecordCount)
        Assert.Equal("Esiti", rs.DataMember)
        Assert.Equal({"IdSdi", "Filename", "Data", "Importo"}, Enumerable.Range(0, 4).Select(Function(i) rs.Fields(i).Name))
        Assert.False(rs.EOF)
        Assert.Equal(101L, rs.Fields(0).Value)
        Assert.Equal("a.xml", rs.Fields(1).Value)
        Assert.Equal(12.5D, rs.Fields(3).Value)
        rs.MoveNext()
        Assert.Equal(102L, rs.Fields(0).Value)
        ' The DBNull put in the second row must come back as DBNull in the field, not as an empty
        ' string.
        Assert.IsType(Of DBNull)(rs.Fields(1).Value)
        Assert.Equal(#3/4/2024#, rs.Fields(2).Value)
        rs.MoveNext()
        Assert.True(rs.EOF)
    End Sub

    <Fact>
    Public Sub DtToRecordset_EmptyTableGivesNoRecords()
        Dim dt As New DataTable("Vuota")
        dt.Columns.Add("Id", GetType(Integer))
        Dim rs As ADODB.Recordset = FatturaPaDtoNetCOM.DatatableToRecordset.DtToRecordset(dt)
        Assert.Equal(0, rs.RecordCount)
        Assert.True(rs.EOF)
        Assert.Equal("Id", rs.Fields(0).Name)
    End Sub
End Class
