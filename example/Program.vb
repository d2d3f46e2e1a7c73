''' <summary>
''' Stores two monsters and one name filter in a MonsterDB, then writes it with its schema to the
''' XML file named by the first argument, or monsters.xml if there is none. It then reads that file
''' into a fresh MonsterDB and prints each monster and filter.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim path As String = If(args.Length > 0, args(0), "monsters.xml")

        Dim db As New MonsterDB()
        db.Monster.AddMonsterRow("Core", "Goblin Cutthroat", 1, "Standard", "Skirmisher", "No", "AC 16", "A sneaky goblin.", 100, "goblin")
        db.Monster.AddMonsterRow("Core", "Orc Raider", 3, "Standard", "Skirmisher", "No", "AC 17", "A fierce orc.", 150, "orc")
        db.NameFilter.AddNameFilterRow("Goblin")
        ' WriteSchema writes the schema inline ahead of the rows in the file that ReadXml loads
        ' next.
        db.WriteXml(path, XmlWriteMode.WriteSchema)

        Dim copy As New MonsterDB()
        copy.ReadXml(path)
        For Each monster As MonsterDB.MonsterRow In copy.Monster
            Console.WriteLine("Monster {0}: {1}, level {2} {3}, {4} XP", monster.ID, monster.Monster, monster.Level, monster.Role, monster.XP)
        Next
        For Each filter As MonsterDB.NameFilterRow In copy.NameFilter
            Console.WriteLine("Name filter: {0}", filter.NameFilter)
        Next
    End Sub
End Module
