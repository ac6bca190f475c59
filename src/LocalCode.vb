Imports System.Text.RegularExpressions

''' <summary>
''' Picks the district tax area code of each quarter from LOCALCODE. LocationLocalTax comes in and
''' goes out as "(nnn-1) (nnn-2) (nnn-3) (nnn-4)"; 000 is no district.
''' </summary>
Public Class LocalCode
    Public LocationLocalTax As String = "(000-1) (000-2) (000-3) (000-4)"
    Public FILING_TYPE As String = ""

    Private Function QuarterCombos() As Janus.Windows.EditControls.UIComboBox()
        Return New Janus.Windows.EditControls.UIComboBox() {cmbQuarter1, cmbQuarter2, cmbQuarter3, cmbQuarter4}
    End Function

    ''' <summary>
    ''' A code is offered for a quarter only where that quarter's rate is not "x"; fiscal-year
    ''' filers use TAX_RATE2008_3 and _4 for quarters 3 and 4, as getTaxCode does.
    ''' </summary>
    Private Sub LocalCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsCodes As DataSet = MainForm.oDBTools.LoadToDataset("LOCALCODE", "*", "1=1 order by LOCAL_CODE_ID")
        Dim aCurrent As MatchCollection = Regex.Matches(LocationLocalTax, "(?<=\()[\d]{3}(?=-\d\))")
        For j As Integer = 1 To 4
            Dim cmb As Janus.Windows.EditControls.UIComboBox = QuarterCombos()(j - 1)
            Dim strRateColumn As String = "TAX_RATE_" & j
            If (j = 3 Or j = 4) And FILING_TYPE = "Fiscal Year Ended June 30" Then strRateColumn = "TAX_RATE2008_" & j
            cmb.Items.Clear()
            cmb.Items.Add("000 - No district tax", "000")
            For Each oRow As DataRow In dsCodes.Tables(0).Rows
                If CStr(oRow(strRateColumn)) <> "x" Then
                    cmb.Items.Add(oRow("LOCAL_CODE_ID") & " - " & oRow("DISTRICT_TAX_NAME") & " (" & oRow(strRateColumn) & "%)", CStr(oRow("LOCAL_CODE_ID")))
                End If
            Next
            cmb.SelectedIndex = 0
            For i As Integer = 0 To cmb.Items.Count - 1
                If aCurrent.Count >= j AndAlso CStr(cmb.Items(i).Value) = aCurrent(j - 1).Value Then cmb.SelectedIndex = i
            Next
        Next
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim aCombos() As Janus.Windows.EditControls.UIComboBox = QuarterCombos()
        Dim aCodes(3) As String
        For j As Integer = 1 To 4
            aCodes(j - 1) = "(" & CStr(aCombos(j - 1).Items(aCombos(j - 1).SelectedIndex).Value) & "-" & j & ")"
        Next
        LocationLocalTax = String.Join(" ", aCodes)
    End Sub
End Class
