''' <summary>
''' Drives frmMain through its controls: enter shows a new form and writes one premium into each of
''' its five grids, a test clicks a button, and the asserts compare the grids and the formatted text
''' of the result boxes. Before a click that opens a MsgBox, answerNextBox must be called, because
''' PerformClick only returns once that box is answered.
''' </summary>
Public Class frmMainTest

    ''' <summary>
    ''' Shows the form and enters one premium in each grid's first row (Nothing leaves it empty).
    ''' </summary>
    Private Shared Function enter(ByVal oldLife As Object, ByVal oldPension As Object, ByVal newLife As Object, ByVal nursing As Object, ByVal newPension As Object) As frmMain
        Dim form As New frmMain()
        form.Show()
        form.fgrdOldLifeInsurance(0, 0) = oldLife
        form.fgrdOldPersonalPension(0, 0) = oldPension
        form.fgrdNewLifeInsurance(0, 0) = newLife
        form.fgrdNewNursingInsurance(0, 0) = nursing
        form.fgrdNewPersonalPension(0, 0) = newPension
        Return form
    End Function

    ''' <summary>
    ''' Presses the button of the next MsgBox whose text is answer, from within its modal loop.
    ''' </summary>
    Private Shared Sub answerNextBox(ByVal answer As String)
        ' A Windows Forms timer ticks on the UI thread, and the modal loop keeps pumping messages,
        ' so the tick runs while the caller's PerformClick is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    For Each button As Button In box.Controls.OfType(Of Button)()
                        ' frmMain is skipped so that a button of the form under test with the same
                        ' caption is not pressed.
                        If Not TypeOf box Is frmMain AndAlso button.Text = answer Then
                            ' The timer is disposed before the click so that it cannot tick again
                            ' and answer a later box.
                            timer.Dispose()
                            button.PerformClick()
                            Return
                        End If
                    Next
                Next
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub CalculateShowsTotalsAndDeductions()
        Using form As frmMain = enter(30001UI, Nothing, 10000UI, 60000UI, Nothing)
            ' Row 4 adds a second new life premium, so 10,000 + 5,000 gives the 15,000 total
            ' asserted below.
            form.fgrdNewLifeInsurance(4, 0) = 5000UI
            form.btnCalcDeduction.PerformClick()

            Assert.Equal("30,001", form.txtOldLifeInsuranceTotal.Text)
            ' The expected value matches 30,001 / 2 + 12,500 = 27,500.5, rounded up.
            Assert.Equal("27,501", form.txtOldLifeInsuranceDeduction.Text)
            Assert.Equal("15,000", form.txtNewLifeInsuranceTotal.Text)
            Assert.Equal("15,000", form.txtNewLifeInsuranceDeduction.Text)
            ' Old 27,501 plus new 15,000 is 42,501, so 40,000 is the expected cap.
            Assert.Equal("40,000", form.txtLifeInsuranceDeduction.Text)
            ' Nursing expects 60,000 / 4 + 20,000 = 35,000, and the grand total expects 40,000 +
            ' 35,000 + 0.
            Assert.Equal("35,000", form.txtNursingInsuranceDeduction.Text)
            Assert.Equal("0", form.txtOldPersonalPensionTotal.Text)
            Assert.Equal("0", form.txtPersonalPensionDeduction.Text)
            Assert.Equal("75,000", form.txtDeductionTotal.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Each row sits at a tier edge: 25,001 expects 25,001 / 2 + 12,500 = 25,000.5 rounded up,
    ''' 50,001 expects 50,001 / 4 + 25,000 rounded up, and 100,001 hits the 50,000 cap, with nursing
    ''' following the same pattern at 10,000, 20,000 and 40,000.
    ''' </summary>
    <Theory>
    <InlineData(25000, 25000, 20000, 20000)>
    <InlineData(25001, 25001, 20001, 20001)>
    <InlineData(50001, 37501, 40001, 30001)>
    <InlineData(100001, 50000, 80001, 40000)>
    Public Sub DeductionTiersMeetAtTheirEdgesAndRoundUp(ByVal oldAmount As UInteger, ByVal oldDeduction As Integer, ByVal newAmount As UInteger, ByVal newDeduction As Integer)
        Using form As frmMain = enter(oldAmount, Nothing, Nothing, newAmount, Nothing)
            form.btnCalcDeduction.PerformClick()

            Assert.Equal(oldDeduction.ToString("#,0"), form.txtOldLifeInsuranceDeduction.Text)
            Assert.Equal(newDeduction.ToString("#,0"), form.txtNursingInsuranceDeduction.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OldDeductionAloneBeatsTheCappedSumAndTheGrandTotalIsCut()
        Using form As frmMain = enter(120000UI, 120000UI, 10000UI, 80000UI, 10000UI)
            form.btnCalcDeduction.PerformClick()

            ' New 10,000 plus old 50,000 caps at 40,000, but the old 50,000 alone is larger and is
            ' expected to win, and the pension pair works the same way.
            Assert.Equal("40,000", form.txtLifeInsuranceDeductionTmp.Text)
            Assert.Equal("50,000", form.txtLifeInsuranceDeduction.Text)
            Assert.Equal("40,000", form.txtPersonalPensionDeductionTmp.Text)
            Assert.Equal("50,000", form.txtPersonalPensionDeduction.Text)
            ' 50,000 + 50,000 + 40,000 nursing is 140,000, and the expected total is cut to
            ' 120,000.
            Assert.Equal("120,000", form.txtDeductionTotal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesEverythingOnlyWhenAnsweredYes()
        Using form As frmMain = enter(30001UI, 50000UI, 10000UI, 20000UI, 30000UI)
            form.btnCalcDeduction.PerformClick()

            answerNextBox("No")
            form.btnClear.PerformClick()
            Assert.Equal(30001UI, form.fgrdOldLifeInsurance(0, 0))
            Assert.Equal("30,001", form.txtOldLifeInsuranceTotal.Text)

            answerNextBox("Yes")
            form.btnClear.PerformClick()
            For Each grid As C1.Win.C1FlexGrid.C1FlexGrid In {form.fgrdOldLifeInsurance, form.fgrdOldPersonalPension, form.fgrdNewLifeInsurance, form.fgrdNewNursingInsurance, form.fgrdNewPersonalPension}
                Assert.Null(grid(0, 0))
            Next
            ' Each control of pnlResult is cast to TextBox, so the loop throws if the panel holds
            ' any other kind of control.
            For Each box As TextBox In form.pnlResult.Controls
                Assert.Equal("0", box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoKeepsTheFormAsItWas()
        Using form As frmMain = enter(30001UI, Nothing, Nothing, Nothing, Nothing)
            form.btnCalcDeduction.PerformClick()

            answerNextBox("No")
            form.btnExit.PerformClick()
            Assert.True(form.Visible)
            Assert.Equal(30001UI, form.fgrdOldLifeInsurance(0, 0))
            Assert.Equal("27,501", form.txtOldLifeInsuranceDeduction.Text)
        End Using
    End Sub

End Class
