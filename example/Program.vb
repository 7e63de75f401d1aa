''' <summary>
''' Loads a server list from the XML file named by the first argument, or starts with an empty list
''' if that file does not exist. When four more arguments are given, it appends one server built
''' from them and saves the list with its schema. It then prints every entry and a sample SQL join
''' query. The exit code is 1 if an entry has a null column while printing, and 0 otherwise.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        Dim path As String = args(0)
        Dim servers As New ADSglobal()
        If File.Exists(path) Then servers.ReadXml(path)

        If args.Length >= 5 Then
            Dim record As New GlobalRecord()
            record.IsNew = True
            record.Field01 = args(1)
            record.Field02 = args(2)
            record.Field03 = args(3)
            record.Field04 = args(4)
            ' Only a server added to an empty list gets DEFAULTCONNECTION 1, and the ID is the row
            ' count plus one, so with two rows loaded the new one becomes "3".
            Dim isFirst As Boolean = servers.serverlist.Count = 0
            servers.serverlist.AddserverlistRow((servers.serverlist.Count + 1).ToString(), record.Field01, record.Field02,
                                                record.Field03, record.Field04, If(isFirst, 1, 0))
            servers.WriteXml(path, XmlWriteMode.WriteSchema)
        End If

        Try
            For Each server As ADSglobal.serverlistRow In servers.serverlist
                Console.WriteLine(server.ID & " " & server.CONNECTIONNAME & " " & server.DATABASEENGINE & " " &
                                  server.SERVERADDRESS & ":" & server.SERVERPORT & If(server.DEFAULTCONNECTION = 1, " (default)", ""))
            Next
        Catch ex As StrongTypingException
            Console.WriteLine(ex.Message)
            Return 1
        End Try

        ' The query text is only printed, never executed.
        Dim emp As New Employee()
        Dim pos As New Position()
        Console.WriteLine("SELECT " & emp.S & "." & emp.C_EmployeeNumber & ", " & emp.S & "." & emp.C_EmployeeFullName & ", " &
                          pos.S & "." & pos.C_PositionName &
                          " FROM " & emp.TableName & " " & emp.S &
                          " INNER JOIN " & pos.TableName & " " & pos.S &
                          " ON " & pos.S & "." & pos.C_PositionId & " = " & emp.S & "." & emp.C_EmployeePosition &
                          " WHERE " & emp.S & "." & emp.C_EmployeeClient & " = " & emp.P_EmployeeClient)
        Return 0
    End Function
End Module
