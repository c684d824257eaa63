''' <summary>
''' Raises one error code and reports which READ code its number matches. It then prints an enum
''' member both by name and by number, and the type of the shared IString instance.
''' </summary>
Module Program

    Sub Main()
        Try
            Err.Raise(ERR_READFLAGSTATUS)
        Catch
            ' Cases are tried top-down, so the flag message prints only because the READ panel and
            ' flag codes differ (the tests hold them 18 apart).
            Select Case Err.Number
                Case ERR_READPANELSTATUS
                    Console.WriteLine($"Error {Err.Number} came back as ERR_READPANELSTATUS")
                Case ERR_READFLAGSTATUS
                    Console.WriteLine($"Error {Err.Number} came back as ERR_READFLAGSTATUS")
                Case Else
                    Console.WriteLine($"Error {Err.Number} is not a READ code")
            End Select
        End Try
        Console.WriteLine($"Panel type {ePanelType.pnlEZ200} is number {CInt(ePanelType.pnlEZ200)}")
        Console.WriteLine($"Shared IString instance: {RpsTLBIString_definst.GetType().FullName}")
    End Sub

End Module
