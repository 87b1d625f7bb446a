Imports System.IO

Public Class InputStatusTests
    <Fact>
    Public Sub MainPrintsInputs16To23()
        ' Inputs 15 and 24 sit just outside 16 to 23, so the expected list has True only at DI[0],
        ' DI[2] and DI[7], which are inputs 16, 18 and 23.
        Using device As New Device({"di 15 1", "di 16 1", "di 18 1", "di 23 1", "di 24 1"}, 504)
            Dim output As New StringWriter()
            Console.SetOut(output)
            ' A blank line answers the closing prompt so main returns.
            Console.SetIn(New StringReader(Environment.NewLine))
            Try
                input_status.main()
            Finally
                Console.SetOut(New StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})
            End Try
            Assert.Equal({"DI[0] = True", "DI[1] = False", "DI[2] = True", "DI[3] = False", "DI[4] = False",
                          "DI[5] = False", "DI[6] = False", "DI[7] = True", "Press enter to exit...."},
                         output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        End Using
    End Sub
End Class
