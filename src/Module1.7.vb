' Moves the results form's grid selections to their last rows after a bet update, and refills two
' list boxes from the custom back and lay plan collections.
Imports BettingAssistantCom
Imports System.Data.SqlClient
Imports System.Math
Partial Module Module1
    Sub checklastbet()
        If betupdate Then

            Try
                Dim lastrow As Integer = excelhorsearray.Length

                ' Selects column 0 of the row matching excelhorsearray's length, so 6 entries
                ' selects index 5; any failure is silently swallowed.
                results.DataGrid2.CurrentCell = results.DataGrid2(0, lastrow - 1)

            Catch
            End Try
            Try
                Dim lastrow2 As Integer = results.Ninput.Rows.Count - 1

                ' Subtracts one twice, so 5 rows selects index 3.
                results.Ninput.CurrentCell = results.Ninput.Rows(lastrow2 - 1).Cells(0)
            Catch
            End Try
        End If
    End Sub
    Sub setcustomplans()
        ' Cleared first so repeated calls don't duplicate entries.
        results.ListBox3.Items.Clear()
        For i As Integer = 0 To custombackplans.Count - 1 Step 1
            results.ListBox3.Items.Add(custombackplans.Item(i))
        Next
        results.ListBox2.Items.Clear()
        For i As Integer = 0 To customlayplans.Count - 1 Step 1
            results.ListBox2.Items.Add(customlayplans.Item(i))
        Next
    End Sub
End Module
