' Posts one qualification override per spreadsheet row to the Exigo web API. The text boxes copy
' their values into fields whenever they change, and the second button stores a workbook path. The
' first button then reads customer IDs from column A and amounts from column B of that workbook's
' first sheet. Each row is posted with the stored period and override settings, and any failures
' are gathered into one final message.
Imports ImportCommissionAdjustments.com.exigo.api
Imports Excel = Microsoft.Office.Interop.Excel
Imports MetroFramework

Namespace Global.ImportCommissionAdjustments
Public Class Form1
    ''' <summary>
    ''' These fields stay Nothing until their text box or file dialog sets them, and apicall reads
    ''' them at post time.
    ''' </summary>
    Dim bPeriodID As String
    Dim ePeriodID As String
    Dim periodType As String
    Dim overrideID As String
    Dim excelFile As String
    Dim datasheet As String

    Private Sub MetroTextBox1_TextChanged(sender As Object, e As EventArgs) Handles MetroTextBox1.TextChanged
        bPeriodID = MetroTextBox1.Text
    End Sub

    Private Sub MetroTextBox2_TextChanged(sender As Object, e As EventArgs) Handles MetroTextBox2.TextChanged
        periodType = MetroTextBox2.Text
    End Sub

    Private Sub MetroTextBox3_TextChanged(sender As Object, e As EventArgs) Handles MetroTextBox3.TextChanged
        overrideID = MetroTextBox3.Text
    End Sub
    Private Sub MetroTextBox4_TextChanged(sender As Object, e As EventArgs) Handles MetroTextBox4.TextChanged
        ePeriodID = MetroTextBox4.Text
    End Sub
    Private Sub qualificationoverride()
        Dim sberr As New Text.StringBuilder
        'Open Excel Spreadsheet
        Dim ExcelObj As New Excel.Application
        ' Row 1 counts as the header, so the scan starts below it.
        Dim lastRow As Integer = 1
        Try
            excelFile = datasheet

            ExcelObj.Visible = True
            Dim ExcelWb As Excel.Workbook = ExcelObj.Workbooks.Open(excelFile)

            'Select the appropriate worksheet tab
            Dim ws As Excel.Worksheet = ExcelWb.Sheets(1)
            Dim rg As Excel.Range = ws.Columns(1)
            ' Column A is scanned down to its first empty cell: with values in A2 to A5 and A6
            ' empty, lastRow becomes 5, and a blank cell stops the scan early.
            Do While rg.Cells(lastRow + 1, 1).Value IsNot Nothing
                lastRow += 1
            Loop
            Dim custid As String
            Dim amt As String

            ' If there are no data rows, lastRow stays 1 and this loop does not run.
            For i = 2 To lastRow
                custid = ws.Cells(i, "A").value
                amt = ws.Cells(i, "B").value
                Dim response As String = apicall(custid, amt)
                ' apicall turns exceptions into text starting with "Error: ", so this check
                ' catches them, along with any API result containing that word.
                If response.Contains("Error") Then
                    sberr.Append("For: " & custid & " " & response & vbNewLine)
                End If
            Next

        Catch ex As Exception
            MsgBox("Could not read the workbook: " & ex.Message)
            ' Returning skips the summary message, but Finally still quits Excel.
            Return
        Finally
            ExcelObj.Quit()
        End Try
        If sberr.Length > 0 Then
            MsgBox("Found The following Errors" & vbNewLine & sberr.ToString)
        Else
            ' The count excludes the header, so lastRow 5 reports four overrides.
            MsgBox("All " & lastRow - 1 & " Overrides(s) Succesfully Posted!")
        End If
    End Sub

    Function apicall(ByVal custid As String, ByVal amt As String) As String
        ' TLS 1.2 is set for the whole process before each request.
        System.Net.ServicePointManager.Expect100Continue = True
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        Try
            Dim api As New com.exigo.api.ExigoApi
            Dim authentication As New com.exigo.api.ApiAuthentication

            authentication.LoginName = "api_user"
            authentication.Password = "YOUR_API_PASSWORD"
            authentication.Company = "YOUR_COMPANY"
            api.ApiAuthenticationValue = authentication
            Dim qreq As New com.exigo.api.SetQualificationOverrideRequest
            qreq.CustomerID = custid
            qreq.OverrideID = overrideID
            qreq.Qualifies = True
            qreq.PeriodType = periodType
            qreq.StartPeriodID = bPeriodID
            qreq.EndPeriodID = ePeriodID
            qreq.Amount = amt
            Dim qres As com.exigo.api.SetQualificationOverrideResponse = api.SetQualificationOverride(qreq)
            Return qres.Result.ToString()
        Catch ex As Exception
            Console.WriteLine("Error: " & ex.Message)
            ' Returning the error instead of throwing lets the loop continue with the next row.
            Return "Error: " & ex.Message
        End Try
    End Function
    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        qualificationoverride()
    End Sub

    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        Using openFileDialog As New OpenFileDialog
            ' A cancelled dialog leaves the previous path in place.
            If openFileDialog.ShowDialog() = DialogResult.OK Then
                'File selected
                datasheet = openFileDialog.FileName
            End If
        End Using
    End Sub
End Class
End Namespace
