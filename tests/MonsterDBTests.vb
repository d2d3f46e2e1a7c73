''' <summary>
''' Checks that the MonsterDB typed data set keeps, edits and removes rows in its Monster and
''' NameFilter tables, and raises events when they change. It also checks that the rows come back
''' intact through an XML file, XmlSerializer, BinaryFormatter and Clone. Filled builds the test
''' data and AssertFilled checks it field by field, so each round-trip test compares its copy
''' against the same data. Each test builds its own data set.
''' </summary>
Public Class MonsterDBTests

    ''' <summary>
    ''' The second row comes from NewMonsterRow with only Monster set, leaving Source, XP and the
    ''' other fields null, which AssertFilled and the null tests rely on.
    ''' </summary>
    Private Shared Function Filled() As MonsterDB
        Dim db As New MonsterDB()
        db.Monster.AddMonsterRow("Core", "Goblin", 1, "Minion", "Skirmisher", "No", "AC 16", "Sneaky.", 25, "goblin")
        Dim orc As MonsterDB.MonsterRow = db.Monster.NewMonsterRow()
        orc.Monster = "Orc"
        db.Monster.AddMonsterRow(orc)
        db.NameFilter.AddNameFilterRow("Gob")
        Return db
    End Function

    ''' <summary>
    ''' Checks that the typed table properties and the Tables lookup return the same objects. It
    ''' also checks that IDs run 0 then 1 in order of adding, though neither row set one.
    ''' </summary>
    Private Shared Sub AssertFilled(db As MonsterDB)
        Assert.Same(db.Tables("Monster"), db.Monster)
        Assert.Same(db.Tables("NameFilter"), db.NameFilter)
        Assert.Equal(2, db.Monster.Count)
        Dim goblin As MonsterDB.MonsterRow = db.Monster(0)
        ' Compares every field as text in column order, so numbers go through CStr, for example
        ' level 1 as "1" and 25 XP as "25".
        Assert.Equal({"0", "Core", "Goblin", "1", "Minion", "Skirmisher", "No", "AC 16", "Sneaky.", "25", "goblin"},
                     {CStr(goblin.ID), goblin.Source, goblin.Monster, CStr(goblin.Level), goblin.Rank, goblin.Role, goblin.Leader, goblin.Stats, goblin.Fluff, CStr(goblin.XP), goblin.Keywords})
        Assert.Equal(1, db.Monster(1).ID)
        Assert.Equal("Orc", db.Monster(1).Monster)
        Assert.True(db.Monster(1).IsSourceNull())
        Assert.Equal(1, db.NameFilter.Count)
        Assert.Equal("Gob", db.NameFilter(0).NameFilter)
    End Sub

    <Fact>
    Public Sub MonsterRecordsAreKeptAndEdited()
        Dim db As MonsterDB = Filled()
        AssertFilled(db)
        Dim names As New List(Of String)
        For Each row As MonsterDB.MonsterRow In db.Monster
            names.Add(row.Monster)
        Next
        Assert.Equal({"Goblin", "Orc"}, names)
        db.Monster(0).Role = "Lurker"
        Assert.Equal("Lurker", db.Monster(0).Role)
        ' Removing the first row moves the Orc down to index 0.
        db.Monster.RemoveMonsterRow(db.Monster(0))
        Assert.Equal(1, db.Monster.Count)
        Assert.Equal("Orc", db.Monster(0).Monster)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAndLongNamesAreRefused()
        Dim orc As MonsterDB.MonsterRow = Filled().Monster(1)
        ' Reading a null field through its typed property throws StrongTypingException naming the
        ' column, so callers check IsSourceNull or IsXPNull first.
        Assert.Contains("'Source'", Assert.Throws(Of StrongTypingException)(Function() orc.Source).Message)
        Assert.Contains("'XP'", Assert.Throws(Of StrongTypingException)(Function() orc.XP).Message)
        orc.XP = 100
        Assert.False(orc.IsXPNull())
        orc.SetXPNull()
        Assert.True(orc.IsXPNull())
        ' A 256-character name raises ArgumentException, and the failed set leaves the old name in
        ' place.
        Assert.Throws(Of ArgumentException)(Sub() orc.Monster = New String("x"c, 256))
        Assert.Equal("Orc", orc.Monster)
    End Sub

    <Fact>
    Public Sub NameFiltersAreKept()
        Dim db As New MonsterDB()
        db.NameFilter.AddNameFilterRow("Gob")
        ' NewNameFilterRow gives a row that is not in the table until AddNameFilterRow adds that
        ' same object.
        Dim filter As MonsterDB.NameFilterRow = db.NameFilter.NewNameFilterRow()
        filter.NameFilter = "Orc"
        db.NameFilter.AddNameFilterRow(filter)
        Assert.Equal("Gob", db.NameFilter(0).NameFilter)
        Assert.Equal("Orc", db.NameFilter(1).NameFilter)
        db.NameFilter.RemoveNameFilterRow(db.NameFilter(0))
        Assert.Equal(1, db.NameFilter.Count)
        Assert.Same(filter, db.NameFilter(0))
    End Sub

    <Fact>
    Public Sub RowChangesAreHeard()
        Dim db As New MonsterDB()
        Dim orc As MonsterDB.MonsterRow = db.Monster.NewMonsterRow()
        Dim heard As New List(Of String)
        ' hear records the event name, the action and whether the event's row is the Orc, so the
        ' list shows both the order and which row fired.
        Dim hear = Function(name As String) New MonsterDB.MonsterRowChangeEventHandler(Sub(sender, e) heard.Add(name & " " & e.Action.ToString() & " " & (e.Row Is orc).ToString()))
        AddHandler db.Monster.MonsterRowChanging, hear("Changing")
        AddHandler db.Monster.MonsterRowChanged, hear("Changed")
        AddHandler db.Monster.MonsterRowDeleting, hear("Deleting")
        AddHandler db.Monster.MonsterRowDeleted, hear("Deleted")
        AddHandler db.NameFilter.NameFilterRowChanged, Sub(sender, e) heard.Add("Filter " & e.Action.ToString() & " " & e.Row.NameFilter)
        ' Adding, changing and removing each raise a Changing or Deleting event before the
        ' matching Changed or Deleted event, which gives the six Monster entries expected below.
        db.Monster.AddMonsterRow(orc)
        orc.Level = 2
        db.Monster.RemoveMonsterRow(orc)
        ' Only the NameFilter Changed handler is attached, so this add records one entry.
        db.NameFilter.AddNameFilterRow("Gob")
        Assert.Equal({"Changing Add True", "Changed Add True", "Changing Change True", "Changed Change True",
                      "Deleting Delete True", "Deleted Delete True", "Filter Add Gob"}, heard)
    End Sub

    <Fact>
    Public Sub XmlFileGivesBackTheRecords()
        ' GetTempFileName creates an empty file, which WriteXml overwrites; the file is deleted
        ' once it has been read.
        Dim path As String = IO.Path.GetTempFileName()
        Filled().WriteXml(path, XmlWriteMode.WriteSchema)
        Dim copy As New MonsterDB()
        copy.ReadXml(path)
        File.Delete(path)
        AssertFilled(copy)
    End Sub

    ''' <summary>
    ''' Both schema modes must give back the same data.
    ''' </summary>
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerGivesBackTheDataSet(mode As SchemaSerializationMode)
        Dim db As MonsterDB = Filled()
        db.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(MonsterDB))
        Dim text As New StringWriter()
        serializer.Serialize(text, db)
        AssertFilled(CType(serializer.Deserialize(New StringReader(text.ToString())), MonsterDB))
    End Sub

    <Fact>
    Public Sub XmlSerializerGivesBackALoneMonsterTable()
        ' A MonsterDataTable made on its own, outside any data set, must also round-trip through
        ' XmlSerializer.
        Dim table As New MonsterDB.MonsterDataTable()
        table.AddMonsterRow("Core", "Goblin", 1, "Minion", "Skirmisher", "No", "AC 16", "Sneaky.", 25, "goblin")
        Dim serializer As New XmlSerializer(GetType(MonsterDB.MonsterDataTable))
        Dim text As New StringWriter()
        serializer.Serialize(text, table)
        Dim copy = CType(serializer.Deserialize(New StringReader(text.ToString())), MonsterDB.MonsterDataTable)
        Assert.Equal(1, copy.Count)
        Assert.Equal("Goblin", copy(0).Monster)
        Assert.Equal(25.0, copy(0).XP)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterGivesBackTheDataSet(mode As SchemaSerializationMode)
        Dim db As MonsterDB = Filled()
        db.SchemaSerializationMode = mode
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, db)
        ' The stream is rewound so that Deserialize reads from the start of what Serialize wrote.
        stream.Position = 0
        AssertFilled(CType(formatter.Deserialize(stream), MonsterDB))
    End Sub

    <Fact>
    Public Sub CloneGivesTypedEmptyTables()
        Dim db As MonsterDB = Filled()
        ' Clone copies the structure without rows, so both tables are empty but are still reached
        ' through the typed table and column properties.
        Dim copy = CType(db.Clone(), MonsterDB)
        Assert.Same(copy.Tables("Monster"), copy.Monster)
        Assert.Same(copy.Tables("NameFilter"), copy.NameFilter)
        Assert.Equal(0, copy.Monster.Count + copy.NameFilter.Count)
        Assert.Same(copy.Monster.Columns("Monster"), copy.Monster.MonsterColumn)
        Assert.Same(copy.NameFilter.Columns("NameFilter"), copy.NameFilter.NameFilterColumn)
        ' Cloning a single table also gives a typed MonsterDataTable that accepts AddMonsterRow.
        Dim table = CType(db.Monster.Clone(), MonsterDB.MonsterDataTable)
        table.AddMonsterRow("Core", "Orc", 3, "Standard", "Brute", "No", "AC 15", "Big.", 150, "orc")
        Assert.Equal("Orc", table(0).Monster)
    End Sub
End Class
