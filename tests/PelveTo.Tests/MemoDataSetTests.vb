''' <summary>
''' Checks the typed memo DataSet on its own, with no window: the key lookup on table M, its key and
''' length constraints, and its typed row events. It also checks that an XML round trip, a binary
''' round trip and Clone each return a ValroRixVTDataSet whose M table is still typed.
''' </summary>
Public Class MemoDataSetTests
    Private Shared Function WithOneMemo() As PelveTo.ValroRixVTDataSet
        Dim memos As New PelveTo.ValroRixVTDataSet()
        ' AddMRow takes the Number key first; this memo has key 7.
        memos.M.AddMRow(7, "农历", "2026-12-15", "08:30", "会议", "项目例会", "提示", False)
        Return memos
    End Function

    ''' <summary>
    ''' A copy counts as typed when M is an MDataTable, key 7 is found with its theme, AddMRow
    ''' returns an MRow, and Theme keeps its 20-character limit.
    ''' </summary>
    Private Shared Sub AssertTypedCopy(ByVal memos As PelveTo.ValroRixVTDataSet)
        Assert.IsType(Of PelveTo.ValroRixVTDataSet.MDataTable)(memos.M)
        Assert.Equal("会议", memos.M.FindByNumber(7).Theme)
        Assert.IsType(Of PelveTo.ValroRixVTDataSet.MRow)(memos.M.AddMRow(8, "", "", "", "", "", "", True))
        Assert.Equal(20, memos.M.ThemeColumn.MaxLength)
    End Sub

    <Fact>
    Public Sub FindByNumberFindsTheRowByItsKey()
        Dim memos As PelveTo.ValroRixVTDataSet = WithOneMemo()
        Assert.Equal("项目例会", memos.M.FindByNumber(7).Description)
        Assert.Equal("2026-12-15", memos.M.FindByNumber(7)._Date)
        ' A key with no row gives Nothing, not an exception.
        Assert.Null(memos.M.FindByNumber(8))
    End Sub

    <Fact>
    Public Sub RowsWithoutANumberOrWithAUsedOneAreRefused()
        Dim memos As PelveTo.ValroRixVTDataSet = WithOneMemo()
        Dim noNumber As PelveTo.ValroRixVTDataSet.MRow = memos.M.NewMRow()
        noNumber.Theme = "无编号"
        ' A row without a Number breaks the non-null rule, and a second row with key 7 breaks the
        ' unique key. Neither row is added, so the count stays 1.
        Assert.Throws(Of NoNullAllowedException)(Sub() memos.M.AddMRow(noNumber))
        Assert.Throws(Of ConstraintException)(Sub() memos.M.AddMRow(7, "", "", "", "", "", "", False))
        Assert.Equal(1, memos.M.Count)
    End Sub

    <Fact>
    Public Sub ColumnLengthsAreEnforced()
        Dim memos As PelveTo.ValroRixVTDataSet = WithOneMemo()
        ' Calendar takes 10 characters and refuses 11. Description refuses 101. Each refused write
        ' throws ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() memos.M.FindByNumber(7).Calendar = New String("x"c, 11))
        memos.M.FindByNumber(7).Calendar = New String("x"c, 10)
        Assert.Throws(Of ArgumentException)(Sub() memos.M.FindByNumber(7).Description = New String("x"c, 101))
    End Sub

    <Fact>
    Public Sub XmlWithItsSchemaLoadsATypedTable()
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(PelveTo.ValroRixVTDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, WithOneMemo())
        AssertTypedCopy(CType(serializer.Deserialize(New StringReader(text.ToString())), PelveTo.ValroRixVTDataSet))
    End Sub

    ''' <summary>
    ''' Serialization keeps the schema as XML text, the default remoting format. Mono refuses a
    ''' DataSet's binary remoting format, so that branch is not run here.
    ''' </summary>
    <Fact>
    Public Sub SerializationLoadsATypedTable()
        Dim stream As New MemoryStream()
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        formatter.Serialize(stream, WithOneMemo())
        stream.Position = 0
        AssertTypedCopy(CType(formatter.Deserialize(stream), PelveTo.ValroRixVTDataSet))
    End Sub

    <Fact>
    Public Sub CloneHasATypedEmptyTable()
        ' Clone copies the schema without the rows, so the copy starts empty. A row with key 7 and
        ' theme 会议 is then added for AssertTypedCopy.
        Dim copy As PelveTo.ValroRixVTDataSet = CType(WithOneMemo().Clone(), PelveTo.ValroRixVTDataSet)
        Assert.Equal(0, copy.M.Count)
        copy.M.AddMRow(7, "", "", "", "会议", "", "", False)
        AssertTypedCopy(copy)
    End Sub

    <Fact>
    Public Sub TypedRowEventsFireWithTheirRow()
        Dim memos As New PelveTo.ValroRixVTDataSet()
        Dim seen As New List(Of String)
        Dim added As PelveTo.ValroRixVTDataSet.MRow = Nothing
        ' Each typed event carries its typed row. Adding fires changing, then changed, with action
        ' Add. RemoveMRow fires deleting, then deleted, with action Delete, on the same row object
        ' that was added.
        AddHandler memos.M.MRowChanging, Sub(s, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row.Number)
        AddHandler memos.M.MRowChanged, Sub(s, e) seen.Add("changed " & e.Action.ToString() & " " & e.Row.Number)
        AddHandler memos.M.MRowDeleting, Sub(s, e) seen.Add("deleting " & e.Action.ToString() & " " & (e.Row Is added))
        AddHandler memos.M.MRowDeleted, Sub(s, e) seen.Add("deleted " & e.Action.ToString() & " " & (e.Row Is added))
        added = memos.M.AddMRow(3, "", "", "", "", "", "", False)
        memos.M.RemoveMRow(added)
        Assert.Equal({"changing Add 3", "changed Add 3", "deleting Delete True", "deleted Delete True"}, seen)
        Assert.Equal(0, memos.M.Count)
    End Sub
End Class
