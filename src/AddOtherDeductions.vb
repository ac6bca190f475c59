Imports System.Globalization

''' <summary>
''' Lists other deductions, each a description and an amount. OtherDeductions keeps the list as
''' text ("description=amount" items joined by "|") so the dialog opens again with the same lines;
''' TotalOtherDeductions is their sum. Cancel changes neither.
''' </summary>
Public Class AddOtherDeductions
    ''' <summary>
    ''' The amounts are written in invariant culture. For example, "Rent=120.5|Fees=30" opens as two
    ''' rows.
    ''' </summary>
    Public OtherDeductions As String = ""
    Public TotalOtherDeductions As String = "0"

    Private Sub AddOtherDeductions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grdDeductions.Rows.Clear()
        ' RemoveEmptyEntries means an empty OtherDeductions gives an empty grid.
        For Each strItem As String In OtherDeductions.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
            ' LastIndexOf keeps an "=" inside a description. For example, "A=B=5" becomes
            ' description "A=B" with amount 5, and an item with no "=" is skipped.
            Dim iPos As Integer = strItem.LastIndexOf("=")
            If iPos < 0 Then Continue For
            grdDeductions.Rows.Add(strItem.Substring(0, iPos), Decimal.Parse(strItem.Substring(iPos + 1), CultureInfo.InvariantCulture))
        Next
        ShowTotal()
    End Sub

    Private Function Total() As Decimal
        Dim dTotal As Decimal = 0D
        For Each oRow As DataGridViewRow In grdDeductions.Rows
            ' The new-row placeholder and empty amounts are skipped, so a blank amount adds
            ' nothing.
            If Not oRow.IsNewRow AndAlso oRow.Cells(colAmount.Index).Value IsNot Nothing AndAlso Not IsDBNull(oRow.Cells(colAmount.Index).Value) Then
                dTotal += CDec(oRow.Cells(colAmount.Index).Value)
            End If
        Next
        Return dTotal
    End Function

    Private Sub ShowTotal()
        ' N2 shows thousands separators and two decimals, so 1234.5 shows as "1,234.50".
        lblTotal.Text = "Total: " & Total().ToString("N2", CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' This handles removed rows as well as edits, so the label follows deletions too.
    ''' </summary>
    Private Sub grdDeductions_CellValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles grdDeductions.CellValueChanged, grdDeductions.RowsRemoved
        ShowTotal()
    End Sub

    Private Sub grdDeductions_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles grdDeductions.DataError
        MsgBox("Please input the amount as a number.", MsgBoxStyle.Exclamation, MessageCaption)
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' EndEdit commits the cell still being edited, so the last value typed is saved and
        ' counted.
        grdDeductions.EndEdit()
        Dim aItems As New List(Of String)
        For Each oRow As DataGridViewRow In grdDeductions.Rows
            If oRow.IsNewRow Then Continue For
            Dim oAmount As Object = oRow.Cells(colAmount.Index).Value
            ' Rows without an amount are dropped even when they have a description.
            If oAmount Is Nothing OrElse IsDBNull(oAmount) Then Continue For
            ' A "|" in a description becomes "/" so it cannot split one item into two. Any "=" is
            ' left to the LastIndexOf parse on load.
            Dim strDescription As String = Convert.ToString(oRow.Cells(colDescription.Index).Value).Replace("|", "/")
            aItems.Add(strDescription & "=" & CDec(oAmount).ToString(CultureInfo.InvariantCulture))
        Next
        OtherDeductions = String.Join("|", aItems)
        ' This is invariant text, for example "150.5", not the formatted label value.
        TotalOtherDeductions = Total().ToString(CultureInfo.InvariantCulture)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
