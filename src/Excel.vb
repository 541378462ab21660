''' <summary>
''' Lets the user pick a workbook and worksheet from a running Excel instance and stores the choice
''' in shared fields on betfair. Loading the form attaches to Excel and lists every open workbook's
''' full name. It then selects the first one, which fires the selection handler that lists that
''' workbook's sheets. The button copies the current workbook and the named sheet into
''' betfair.linkbook and linksheet and sets isexcellinked. If a link already exists, the load first
''' asks whether to reset it.
''' </summary>
Public Class Excel
    Public number As Int32 = 0
    Private Sub Excel_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        number = 0
        Me.ComboBox1.Items.Clear()
        betfair.oExcelApp = Nothing
        betfair.oWorkbook = Nothing
        If betfair.isexcellinked Then
            Const sMessage = "Excel is already linked. Do you wish to reset the link ?"
            Const sTitle = "Reset Excel ? "
            Dim eResponse As DialogResult
            eResponse = MessageBox.Show(sMessage, sTitle, MessageBoxButtons.YesNo)
            ' Yes falls through to attach again; No closes the form and leaves the existing link
            ' fields and flag as they were.
            If eResponse = Windows.Forms.DialogResult.Yes Then
            Else
                Me.Close()
                Exit Sub
            End If
        End If
        Try
            Try
                ' GetObject with no path attaches to an Excel instance that is already running and
                ' throws if none is, which the inner Catch handles by closing the form.
                betfair.oExcelApp = GetObject(, "Excel.Application")
            Catch
                MessageBox.Show("No Open Excel Files can be found. If you are expecting to find an Excel file open please try the following solutions" & vbNewLine & _
                                " 1) Restart RENTELIO" & vbNewLine & _
                                " 2) Restart Excel" & vbNewLine & _
                                " 3) Kill All Excel Instances and Start Excel Again")
                Me.Close()
                Exit Sub
            End Try
            betfair.oExcelApp.DisplayAlerts = False
            ' The loop variable is the shared betfair.oWorkbook field, so it ends up holding the
            ' last workbook until the selection handler reassigns it.
            For Each betfair.oWorkbook In betfair.oExcelApp.Workbooks
                Me.ComboBox1.Items.Add(betfair.oWorkbook.FullName)
                number += 1
            Next
            ' Selecting index 0 raises SelectedIndexChanged to fill the sheet list; with no
            ' workbooks this throws, and the outer Catch reports it.
            Me.ComboBox1.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show("An error has occured. The exception text is - " + ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Me.ComboBox2.Items.Clear()
            ' Excel's Workbooks collection is 1-based, so list position 0 maps to workbook 1,
            ' relying on the list order matching the collection order.
            betfair.oWorkbook = betfair.oExcelApp.Workbooks(ComboBox1.SelectedIndex + 1)
            For Each betfair.osheet In betfair.oWorkbook.Worksheets
                Me.ComboBox2.Items.Add(betfair.osheet.Name)
            Next
            Me.ComboBox2.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show("An error has occured. The exception text is - " + ex.Message)
        End Try
       
    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        Try
            If Me.ComboBox1.Text <> "" And Me.ComboBox2.Text <> "" Then
                betfair.oExcelApp.DisplayAlerts = False
                betfair.linkbook = betfair.oWorkbook
                ' The sheet is looked up by its displayed name, so it must still exist in
                ' oWorkbook.
                betfair.linksheet = betfair.linkbook.Worksheets(Me.ComboBox2.Text)
                betfair.isexcellinked = True
                Me.Close()
            Else
                MessageBox.Show("No Open Excel Workbooks Found")
                betfair.isexcellinked = False
            End If
        Catch ex As Exception
            MessageBox.Show("An error has occured. The exception text is - " + ex.Message)
        End Try

    End Sub
End Class
