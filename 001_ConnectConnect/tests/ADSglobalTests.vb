''' <summary>
''' Checks that the typed server-list dataset keeps its rows through two serialization paths, and
''' that its strongly typed accessors reject null columns. The first test writes the dataset with
''' its schema to a memory stream, rewinds it and reads it into a fresh instance. The second
''' round-trips the dataset through XmlSerializer via a string. The third builds a row with only ID
''' set, then shows that the Is...Null checks report the empty columns while reading those columns
''' throws StrongTypingException.
''' </summary>
Public Class ADSglobalTests

    <Fact>
    Public Sub ServerListSurvivesWriteXmlAndReadXml()
        Dim servers As New ADSglobal()
        servers.serverlist.AddserverlistRow("1", "Office", "MariaDB", "127.0.0.1", "3306", 1)
        servers.serverlist.AddserverlistRow("2", "Backup", "PostgreSQL", "localhost", "5432", 0)
        Dim stream As New MemoryStream()
        servers.WriteXml(stream, XmlWriteMode.WriteSchema)
        ' Rewinding is required because after WriteXml the stream sits at its end, so ReadXml
        ' would find no data.
        stream.Position = 0

        Dim loaded As New ADSglobal()
        loaded.ReadXml(stream)

        Assert.Equal(2, loaded.serverlist.Count)
        Dim first As ADSglobal.serverlistRow = loaded.serverlist(0)
        Assert.Equal("Office", first.CONNECTIONNAME)
        Assert.Equal("MariaDB", first.DATABASEENGINE)
        Assert.Equal("127.0.0.1", first.SERVERADDRESS)
        Assert.Equal("3306", first.SERVERPORT)
        Assert.Equal(1L, first.DEFAULTCONNECTION)
        Assert.Equal("2", loaded.serverlist(1).ID)
        Assert.Equal("PostgreSQL", loaded.serverlist(1).DATABASEENGINE)
        Assert.Equal(0L, loaded.serverlist(1).DEFAULTCONNECTION)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripKeepsRows()
        Dim servers As New ADSglobal()
        servers.serverlist.AddserverlistRow("1", "Office", "MariaDB", "127.0.0.1", "3306", 1)
        Dim serializer As New XmlSerializer(GetType(ADSglobal))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, servers)

        Dim loaded As ADSglobal = CType(serializer.Deserialize(New StringReader(writer.ToString())), ADSglobal)

        Assert.Equal(1, loaded.serverlist.Count)
        Assert.Equal("Office", loaded.serverlist(0).CONNECTIONNAME)
        Assert.Equal("3306", loaded.serverlist(0).SERVERPORT)
        Assert.Equal(1L, loaded.serverlist(0).DEFAULTCONNECTION)
    End Sub

    <Fact>
    Public Sub NullValueThrowsStrongTypingException()
        Dim servers As New ADSglobal()
        Dim row As ADSglobal.serverlistRow = servers.serverlist.NewserverlistRow()
        row.ID = "1"
        servers.serverlist.AddserverlistRow(row)

        Assert.True(row.IsSERVERPORTNull())
        ' The getter is wrapped in a lambda so that Assert.Throws can invoke it and catch the
        ' exception it raises.
        Assert.Throws(Of StrongTypingException)(Function() row.SERVERPORT)
        Assert.True(row.IsDEFAULTCONNECTIONNull())
        Assert.Throws(Of StrongTypingException)(Function() row.DEFAULTCONNECTION)
        Assert.False(row.IsIDNull())
    End Sub
End Class
