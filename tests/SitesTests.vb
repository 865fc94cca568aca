''' <summary>
''' Exercises the typed sites dataset through its main uses: adding sites, finding and removing them
''' by SiteID, saving and loading XML, XmlSerializer and formatter round trips, null handling, row
''' events, and cloning. The shared TwoSites helper builds a fresh two-row list for each test, so no
''' state passes between tests. Every round-trip test compares the result with AssertSameSites,
''' which checks each column of each row in order, so a lost or reordered value fails there.
''' </summary>
Public Class SitesTests

    ' Two sites: one through the long AddsiteRow, one through NewsiteRow filled and added.
    Private Shared Function TwoSites() As sites
        ' The two rows are added in this order, and the tests below rely on it: the first gets
        ' SiteID -1 and the second gets -2.
        Dim list As New sites()
        list.site.AddsiteRow("ftp.one.test", "anna", "secret", "in", "out", "/pub", True, False, 21)
        ' NewsiteRow returns a row that is not yet in the table; every column is set before it is
        ' passed to AddsiteRow.
        Dim row As sites.siteRow = list.site.NewsiteRow()
        row.HostName = "ftp.two.test"
        row.UserName = "ben"
        row.Password = "pw"
        row.IncomingFolder = "down"
        row.OutgoingFolder = "up"
        row.InitDir = "/"
        row.Passive = False
        row.ShowDialog = True
        row.FTPPort = 2121
        list.site.AddsiteRow(row)
        Return list
    End Function

    Private Shared Sub AssertSameSites(expected As sites, actual As sites)
        ' Comparing counts first makes the loop below fail cleanly instead of indexing past the
        ' end of a shorter table.
        Assert.Equal(expected.site.Count, actual.site.Count)
        For i As Integer = 0 To expected.site.Count - 1
            ' ItemArray includes SiteID, so this also checks that the generated IDs survive
            ' unchanged.
            Assert.Equal(expected.site(i).ItemArray, actual.site(i).ItemArray)
        Next
    End Sub

    <Fact>
    Public Sub RecordsSitesWithNumberedIDs()
        Dim list As sites = TwoSites()
        Assert.Equal(2, list.site.Count)
        Dim first As sites.siteRow = list.site(0)
        ' The port is written as 21S because Assert.Equal compares the boxed values, and a boxed
        ' Integer 21 would not equal the Short that FTPPort returns.
        Assert.Equal(New Object() {"ftp.one.test", "anna", "secret", "in", "out", "/pub", True, False, 21S, -1},
                     New Object() {first.HostName, first.UserName, first.Password, first.IncomingFolder, first.OutgoingFolder, first.InitDir, first.Passive, first.ShowDialog, first.FTPPort, first.SiteID})
        Dim second As sites.siteRow = list.site(1)
        Assert.Equal(New Object() {"ftp.two.test", "ben", "pw", "down", "up", "/", False, True, 2121S, -2},
                     New Object() {second.HostName, second.UserName, second.Password, second.IncomingFolder, second.OutgoingFolder, second.InitDir, second.Passive, second.ShowDialog, second.FTPPort, second.SiteID})
        ' The row object is the table's own row, so a change through it shows up when the table is
        ' indexed again.
        first.UserName = "carl"
        Assert.Equal("carl", list.site(0).UserName)
    End Sub

    <Fact>
    Public Sub FindsSitesByUniqueID()
        Dim list As sites = TwoSites()
        Assert.Same(list.site(1), list.site.FindBySiteID(-2))
        Assert.Null(list.site.FindBySiteID(7))
        Dim copy As sites.siteRow = list.site.NewsiteRow()
        ' Forcing -1 duplicates the first row's key, so adding this row must throw
        ' ConstraintException.
        copy.SiteID = -1
        Assert.Throws(Of ConstraintException)(Sub() list.site.AddsiteRow(copy))
    End Sub

    <Fact>
    Public Sub RemovesSite()
        Dim list As sites = TwoSites()
        ' Once -1 is removed, the remaining -2 row moves up to index 0.
        list.site.RemovesiteRow(list.site.FindBySiteID(-1))
        Assert.Equal(1, list.site.Count)
        Assert.Null(list.site.FindBySiteID(-1))
        Assert.Equal("ftp.two.test", list.site(0).HostName)
    End Sub

    <Fact>
    Public Sub SavesToXmlAndLoadsBack()
        Dim list As sites = TwoSites()
        ' The Finally block deletes the temporary file even when an assertion fails.
        Dim file As String = Path.GetTempFileName()
        Try
            list.WriteXml(file)
            Dim loaded As New sites()
            loaded.ReadXml(file)
            AssertSameSites(list, loaded)
            ' After loading -1 and -2, the next generated ID is -3, so new IDs do not clash with
            ' the loaded rows.
            Assert.Equal(-3, loaded.site.AddsiteRow("ftp.three.test", "cy", "", "", "", "", False, False, 21).SiteID)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub GoesThroughXmlSerializer(mode As SchemaSerializationMode)
        Dim list As sites = TwoSites()
        ' Each mode is run once, so rows and the typed table must come back the same whether or
        ' not the schema is serialized.
        list.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(sites))
        Dim text As New StringWriter()
        serializer.Serialize(text, list)
        Dim back As sites = CType(serializer.Deserialize(New StringReader(text.ToString())), sites)
        AssertSameSites(list, back)
        ' The typed site property and the Tables collection must refer to one table, not two.
        Assert.Same(back.site, back.Tables("site"))
    End Sub

    <Fact>
    Public Sub LeavesSettingsUnset()
        Dim row As sites.siteRow = New sites().site.NewsiteRow()
        ' A new row starts with every settings column DBNull.
        Assert.True(row.IsHostNameNull() AndAlso row.IsUserNameNull() AndAlso row.IsPasswordNull() AndAlso
                    row.IsIncomingFolderNull() AndAlso row.IsOutgoingFolderNull() AndAlso row.IsInitDirNull() AndAlso
                    row.IsPassiveNull() AndAlso row.IsShowDialogNull() AndAlso row.IsFTPPortNull())
        row.UserName = "anna"
        Assert.False(row.IsUserNameNull())
        row.SetUserNameNull()
        Assert.True(row.IsUserNameNull())
        ' Reading a null column through its typed property throws instead of returning Nothing, so
        ' callers must test IsUserNameNull first.
        Dim e As StrongTypingException = Assert.Throws(Of StrongTypingException)(Function() row.UserName)
        Assert.Equal("The value for column 'UserName' in table 'site' is DBNull.", e.Message)
    End Sub

    <Fact>
    Public Sub RaisesRowEvents()
        Dim list As New sites()
        Dim seen As New List(Of (Name As String, Args As sites.siteRowChangeEvent))
        AddHandler list.site.siteRowChanging, Sub(s, e) seen.Add(("Changing", e))
        AddHandler list.site.siteRowChanged, Sub(s, e) seen.Add(("Changed", e))
        AddHandler list.site.siteRowDeleting, Sub(s, e) seen.Add(("Deleting", e))
        AddHandler list.site.siteRowDeleted, Sub(s, e) seen.Add(("Deleted", e))
        Dim row As sites.siteRow = list.site.AddsiteRow("ftp.one.test", "anna", "", "", "", "", False, False, 21)
        row.Passive = True
        list.site.RemovesiteRow(row)
        ' Each action raises its Changing event before its Changed event, and removal reports
        ' Delete rather than Change.
        Assert.Equal(New String() {"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"},
                     seen.Select(Function(x) x.Name & " " & x.Args.Action.ToString()))
        Assert.All(seen, Sub(x) Assert.Same(row, x.Args.Row))
    End Sub

    <Fact>
    Public Sub ClonesAndCopies()
        Dim list As sites = TwoSites()
        Dim clone As sites = CType(list.Clone(), sites)
        Assert.Equal(0, clone.site.Count)
        Assert.Same(clone.site, clone.Tables("site"))
        Assert.Equal(10, clone.site.Columns.Count)
        AssertSameSites(list, CType(list.Copy(), sites))
    End Sub

    ' As a formatter does it: GetObjectData, then the protected serialization constructor.
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub GoesThroughFormatterSerialization(mode As SchemaSerializationMode)
        Dim list As sites = TwoSites()
        list.SchemaSerializationMode = mode
        Dim info As New SerializationInfo(GetType(sites), New FormatterConverter())
        Dim context As New StreamingContext(StreamingContextStates.All)
        list.GetObjectData(info, context)
        ' The serialization constructor is not public, so NonPublic binding is needed to reach it.
        Dim back As sites = CType(Activator.CreateInstance(GetType(sites), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic,
                                                           Nothing, New Object() {info, context}, Nothing), sites)
        AssertSameSites(list, back)
        Assert.Same(back.site, back.Tables("site"))
        ' ID generation continues at -3 after this path as well.
        Assert.Equal(-3, back.site.AddsiteRow("ftp.three.test", "cy", "", "", "", "", False, False, 21).SiteID)
    End Sub
End Class
