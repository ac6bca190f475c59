Imports Janus.Windows.GridEX.EditControls

Public Class WorkSheetTests
    <Fact>
    Public Sub WorkSheet2SumsColumnsAndFillsLine90FromOtherDeductions()
        ' The answers follow the order the windows are expected to open: worksheet, deductions
        ' dialog, worksheet, dialog, worksheet. The click that opens the first window comes last.
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of Form)(Sub(f)
                                            Dim ws As WorkSheetSalesTax2 = f.Controls.OfType(Of WorkSheetSalesTax2)().Single()
                                            ws.txt_SALETAX_LINE_1.Text = "1200"
                                            ws.txt_SALETAX_LINE_1_A.Text = "34"
                                            Assert.Equal(1234, ws.txt_SALETAX_LINE_1_C.Value)
                                            ' With box 56 left empty, 56_C takes 56_A alone, which
                                            ' is 6.
                                            ws.txt_SALETAX_LINE_56_A.Value = 6
                                            Assert.Equal(6, ws.txt_SALETAX_LINE_56_C.Value)
                                            ws.txt_SALETAX_LINE_90.Text = "5"
                                            ws.cmdAddDuductionsA.PerformClick()
                                        End Sub)
                    Gui.Answer(Of AddOtherDeductions)(Sub(d)
                                                          Assert.Equal("Add other Deductions to Column A", d.Text)
                                                          d.grdDeductions.Rows.Add("Bad debts", 25D)
                                                          ' The | in this name comes back as / when the dialog
                                                          ' reopens.
                                                          d.grdDeductions.Rows.Add("Returns | allowances", 10D)
                                                          d.cmdOK.PerformClick()
                                                      End Sub)
                    Gui.Answer(Of Form)(Sub(f)
                                            Dim ws As WorkSheetSalesTax2 = f.Controls.OfType(Of WorkSheetSalesTax2)().Single()
                                            Assert.Equal(35, ws.txt_SALETAX_LINE_90_A.Value)
                                            Assert.Equal(40, ws.txt_SALETAX_LINE_90_C.Value)
                                            ws.cmdAddDuductionsA.PerformClick()
                                        End Sub)
                    Gui.Answer(Of AddOtherDeductions)(Sub(d)
                                                          Assert.Equal({"Bad debts=25", "Returns / allowances=10"},
                                                                       d.grdDeductions.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(1).Value))
                                                          ' This row is added and then cancelled, so it must
                                                          ' leave 90_A at 35.
                                                          d.grdDeductions.Rows.Add("Ignored", 99D)
                                                          d.cmdCancel.PerformClick()
                                                      End Sub)
                    Gui.Answer(Of Form)(Sub(f)
                                            Dim ws As WorkSheetSalesTax2 = f.Controls.OfType(Of WorkSheetSalesTax2)().Single()
                                            Assert.Equal(35, ws.txt_SALETAX_LINE_90_A.Value)
                                            f.Close()
                                        End Sub)
                    ' Opening worksheet 2 from the main window comes after all the answers are
                    ' set.
                    frm.cmdWorkSheet2.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub WorkSheet1FillsLine90FromOtherDeductions()
        Gui.Run(Sub()
                    Dim frm As MainForm = Program.Start()
                    Gui.Answer(Of Form)(Sub(f) f.Controls.OfType(Of WorkSheetSalesTax1)().Single().cmdAddDuductions.PerformClick())
                    Gui.Answer(Of AddOtherDeductions)(Sub(d)
                                                          d.grdDeductions.Rows.Add("Bad debts", 12.5D)
                                                          d.cmdOK.PerformClick()
                                                      End Sub)
                    Gui.Answer(Of Form)(Sub(f)
                                            Dim ws As WorkSheetSalesTax1 = f.Controls.OfType(Of WorkSheetSalesTax1)().Single()
                                            Assert.Equal(12.5D, ws.txt_SALETAX_LINE_90.Value)
                                            Assert.Equal("Bad debts=12.5", ws.txt_TAXRETURN_OTHER.Text)
                                            f.Close()
                                        End Sub)
                    frm.cmdWorkSheet1.PerformClick()
                End Sub)
    End Sub

    <Fact>
    Public Sub EnabledSomeFieldsSwitchesEveryBoxOfItsList()
        Gui.Run(Sub()
                    Dim ws As New WorkSheetSalesTax2
                    ' Both lists are switched off, and only the first one is switched back on
                    ' below.
                    ws.EnabledSomeFields(False)
                    ws.EnabledSomeFieldsEZSR(False)
                    ' Names lose the txt_SALETAX_LINE_ prefix and keep suffixes such as 1_A, so
                    ' the checks read as line numbers.
                    Dim disabled As String() = ws.aNumericEditBox.Values.Cast(Of NumericEditBox)().Where(Function(b) Not b.Enabled).Select(Function(b) b.Name.Replace("txt_SALETAX_LINE_", "")).OrderBy(Function(n) n).ToArray()
                    Assert.Equal(48, disabled.Length)
                    Assert.Contains("1_A", disabled)
                    Assert.Contains("68_C", disabled)
                    Assert.DoesNotContain("1", disabled)
                    ' Disabling also switches off the column A deductions button.
                    Assert.False(ws.cmdAddDuductionsA.Enabled)
                    ws.EnabledSomeFields(True)
                    Assert.True(ws.txt_SALETAX_LINE_90_C.Enabled And ws.cmdAddDuductionsA.Enabled)
                    ' Re-enabling the first list still leaves box 56 disabled.
                    Assert.False(ws.txt_SALETAX_LINE_56.Enabled)
                End Sub)
    End Sub
End Class
