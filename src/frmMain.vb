' Computes insurance premium deductions from amounts entered in five C1FlexGrid grids: old life
' insurance, new life insurance, new nursing-care medical insurance, old personal pension and new
' personal pension. calcInsuranceDeduction sums column 0 of each grid and passes each total
' through calcOldDeduction or calcNewDeduction. It then merges the old and new results for life
' insurance and for pensions, caps the grand total, and writes every intermediate figure to its
' own text box. initForm sets all those text boxes to zero and empties the grids through
' clearGrid; it runs when the form loads and after the user confirms a clear.
Imports C1.Win.C1FlexGrid

Public Class frmMain

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        calcInsuranceDeduction()
    End Sub

    Private Sub grid_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgrdOldLifeInsurance.AfterEdit, fgrdNewLifeInsurance.AfterEdit, fgrdNewPersonalPension.AfterEdit, fgrdOldPersonalPension.AfterEdit, fgrdNewNursingInsurance.AfterEdit
    End Sub

    ''' <summary>
    ''' フォームの初期化を行う
    ''' </summary>
    Private Sub initForm()
        ' 旧生命保険のデータ
        ' 旧生命保険の総額
        txtOldLifeInsuranceTotal.Text = "0"
        ' 旧生命保険の控除額
        txtOldLifeInsuranceDeduction.Text = "0"

        ' 新生命保険のデータ
        ' 新生命保険の総額
        txtNewLifeInsuranceTotal.Text = "0"
        ' 新生命保険の控除額
        txtNewLifeInsuranceDeduction.Text = "0"

        ' 生命保険の総額
        txtLifeInsuranceDeductionTmp.Text = "0"
        ' 生命保険の控除額
        txtLifeInsuranceDeduction.Text = "0"


        ' 介護医療保険のデータ
        ' 介護医療保険の総額
        txtNewNursingInsuranceTotal.Text = "0"
        ' 介護医療保険の控除額
        txtNursingInsuranceDeduction.Text = "0"

        ' 旧個人年金保険のデータ
        ' 旧個人年金保険の総額
        txtOldPersonalPensionTotal.Text = "0"
        ' 旧個人年金保険の控除額
        txtOldPersonalPensionDeduction.Text = "0"

        ' 新個人年金保険のデータ
        ' 新個人年金保険の総額
        txtNewPersonalPensionTotal.Text = "0"
        ' 新個人年金保険の控除額
        txtNewPersonalPensionDeduction.Text = "0"

        ' 個人年金保険の総額
        txtPersonalPensionDeductionTmp.Text = "0"
        ' 個人年金保険の控除額
        txtPersonalPensionDeduction.Text = "0"

        ' 保険料控除額Total
        txtDeductionTotal.Text = 0

        ' 入力内容をクリア
        clearGrid(Me.fgrdOldLifeInsurance)
        ' Only the input column is emptied, so the next calculation starts from blank entries
        ' while the grids keep their rows.
        clearGrid(Me.fgrdOldPersonalPension)

        clearGrid(Me.fgrdNewLifeInsurance)
        clearGrid(Me.fgrdNewNursingInsurance)
        clearGrid(Me.fgrdNewPersonalPension)

    End Sub

    ''' <summary>
    ''' 保険料控除額を計算
    ''' </summary>
    Private Sub calcInsuranceDeduction()
        ' 保険料控除額Total
        Dim deductionTotal As Integer

        ' 生命保険料控除額Total
        Dim lifeInsuranceDeductionTotal As Integer
        ' 生命保険料控除額
        Dim lifeInsuranceDeduction As Integer

        ' 旧生命保険金額Total
        Dim oldLifeInsuranceAmountTotal As Integer
        ' 旧生命保険金額
        Dim oldLifeInsuranceDeduction As Integer

        ' 新生命保険料金額Total
        Dim newLifeInsuranceAmountTotal As Integer
        ' 新生命保険料金額
        Dim newLifeInsuranceDeduction As Integer

        ' 新介護医療保険料金額Total
        Dim newNursingInsuranceAmountTotal As Integer
        ' 新介護医療保険料金額
        Dim newNursingInsuranceDeduction As Integer

        ' 個人年金保険料控除額Total
        Dim personalPensionDeductionTotal As Integer
        ' 個人年金保険料控除額
        Dim personalPensionDeduction As Integer

        ' 旧個人年金保険料金額Total
        Dim oldPersonalPensionAmountTotal As Integer
        ' 旧個人年金保険料金額
        Dim oldPersonalPensionDeduction As Integer

        ' 新個人年金保険料金額Total
        Dim newPersonalPensionAmountTotal As Integer
        ' 新個人年金保険料金額
        Dim newPersonalPensionDeduction As Integer

        ' 旧生命保険の計算
        ' 旧生命保険の総額
        oldLifeInsuranceAmountTotal = 0
        With fgrdOldLifeInsurance
            ' Starting at Rows.Fixed skips the header rows, so only data rows are added into the
            ' total.
            For i As Integer = fgrdOldLifeInsurance.Rows.Fixed To fgrdOldLifeInsurance.Rows.Count - 1
                ' Column 0 holds the premium amount; the cell value is added into an Integer
                ' total, and the same pattern is repeated for each of the other four grids.
                oldLifeInsuranceAmountTotal += .Item(i, 0)
            Next
        End With
        ' 旧生命保険の総額を表示
        txtOldLifeInsuranceTotal.Text = String.Format("{0:###,###,##0}", oldLifeInsuranceAmountTotal)

        ' 旧個人年金保険の計算
        ' 旧個人年金保険の総額
        oldPersonalPensionAmountTotal = 0
        With fgrdOldPersonalPension
            For i As Integer = fgrdOldPersonalPension.Rows.Fixed To fgrdOldPersonalPension.Rows.Count - 1
                oldPersonalPensionAmountTotal += .Item(i, 0)
            Next
        End With
        ' 旧個人年金保険の総額を表示
        txtOldPersonalPensionTotal.Text = String.Format("{0:###,###,##0}", oldPersonalPensionAmountTotal)

        ' 新生命保険の計算
        ' 新生命保険の総額
        newLifeInsuranceAmountTotal = 0
        With fgrdNewLifeInsurance
            For i As Integer = fgrdNewLifeInsurance.Rows.Fixed To fgrdNewLifeInsurance.Rows.Count - 1
                newLifeInsuranceAmountTotal += .Item(i, 0)
            Next
        End With
        ' 新生命保険の総額を表示
        txtNewLifeInsuranceTotal.Text = String.Format("{0:###,###,##0}", newLifeInsuranceAmountTotal)

        ' 新介護医療保険の計算
        ' 新介護医療保険の総額
        newNursingInsuranceAmountTotal = 0
        With fgrdNewNursingInsurance
            For i As Integer = fgrdNewNursingInsurance.Rows.Fixed To fgrdNewNursingInsurance.Rows.Count - 1
                newNursingInsuranceAmountTotal += .Item(i, 0)
            Next
        End With
        ' 新介護医療保険の総額を表示
        txtNewNursingInsuranceTotal.Text = String.Format("{0:###,###,##0}", newNursingInsuranceAmountTotal)

        ' 新個人年金保険の計算
        ' 新個人年金保険の総額
        newPersonalPensionAmountTotal = 0
        With fgrdNewPersonalPension
            For i As Integer = fgrdNewPersonalPension.Rows.Fixed To fgrdNewPersonalPension.Rows.Count - 1
                newPersonalPensionAmountTotal += .Item(i, 0)
            Next
        End With
        ' 新個人年金保険の総額を表示
        txtNewPersonalPensionTotal.Text = String.Format("{0:###,###,##0}", newPersonalPensionAmountTotal)

        ' 旧生命保険の控除額を計算する
        oldLifeInsuranceDeduction = calcOldDeduction(oldLifeInsuranceAmountTotal)
        ' 表示する
        txtOldLifeInsuranceDeduction.Text = String.Format("{0:###,###,##0}", oldLifeInsuranceDeduction)

        ' 新生命保険の控除額を計算する
        newLifeInsuranceDeduction = calcNewDeduction(newLifeInsuranceAmountTotal)
        ' 表示する
        txtNewLifeInsuranceDeduction.Text = String.Format("{0:###,###,##0}", newLifeInsuranceDeduction)

        ' Old and new life deductions are added first and then limited, so two separately capped
        ' results can still exceed the combined limit before clamping.
        lifeInsuranceDeductionTotal = oldLifeInsuranceDeduction + newLifeInsuranceDeduction

        If lifeInsuranceDeductionTotal > 40000 Then
            lifeInsuranceDeductionTotal = 40000
        End If

        ' 生命保険料控除額（仮）を表示
        txtLifeInsuranceDeductionTmp.Text = String.Format("{0:###,###,##0}", lifeInsuranceDeductionTotal)

        ' The result is never lower than the old-scheme deduction alone. For example, old 45,000
        ' and new 35,000 sum to 80,000 and are clamped to 40,000, but the old-scheme 45,000 is
        ' kept because it is larger.
        lifeInsuranceDeduction = lifeInsuranceDeductionTotal
        If lifeInsuranceDeduction < oldLifeInsuranceDeduction Then
            lifeInsuranceDeduction = oldLifeInsuranceDeduction
        End If

        ' 生命保険料控除額を表示
        txtLifeInsuranceDeduction.Text = String.Format("{0:###,###,##0}", lifeInsuranceDeduction)


        ' 新介護医療保険の控除額を計算する
        newNursingInsuranceDeduction = calcNewDeduction(newNursingInsuranceAmountTotal)
        ' 表示する
        txtNursingInsuranceDeduction.Text = String.Format("{0:###,###,##0}", newNursingInsuranceDeduction)

        ' 旧個人年金の控除額を計算する
        oldPersonalPensionDeduction = calcOldDeduction(oldPersonalPensionAmountTotal)
        ' 表示する
        txtOldPersonalPensionDeduction.Text = String.Format("{0:###,###,##0}", oldPersonalPensionDeduction)

        ' 新個人年金の控除額を計算する
        newPersonalPensionDeduction = calcNewDeduction(newPersonalPensionAmountTotal)
        ' 表示する
        txtNewPersonalPensionDeduction.Text = String.Format("{0:###,###,##0}", newPersonalPensionDeduction)

        ' Pensions follow the same rule as life insurance: sum, clamp to 40,000, then keep the
        ' old-scheme deduction if it is larger.
        personalPensionDeductionTotal = oldPersonalPensionDeduction + newPersonalPensionDeduction

        If personalPensionDeductionTotal > 40000 Then
            personalPensionDeductionTotal = 40000
        End If

        ' 個人年金保険料控除額（仮）を表示
        txtPersonalPensionDeductionTmp.Text = String.Format("{0:###,###,##0}", personalPensionDeductionTotal)

        personalPensionDeduction = personalPensionDeductionTotal
        If personalPensionDeduction < oldPersonalPensionDeduction Then
            personalPensionDeduction = oldPersonalPensionDeduction
        End If

        ' 個人年金保険料控除額を表示
        txtPersonalPensionDeduction.Text = String.Format("{0:###,###,##0}", personalPensionDeduction)

        ' 生命保険と介護医療保険の最大値は40,000円
        ' 保険料控除額Total
        ' 生保 + 介護 + 年金 = 120,000
        deductionTotal = lifeInsuranceDeduction + newNursingInsuranceDeduction + personalPensionDeduction
        ' Life and pension can each reach 50,000 through the old-scheme floor, and nursing can
        ' reach 40,000, so the sum can be as high as 140,000. That is why this cap at 120,000 can
        ' take effect.
        If deductionTotal > 120000 Then
            deductionTotal = 120000
        End If

        ' The format inserts thousands separators and shows 0 rather than an empty string for a
        ' zero total.
        txtDeductionTotal.Text = String.Format("{0:###,###,##0}", deductionTotal)


    End Sub

    ''' <summary>
    ''' 旧制度の保険料控除額を計算する
    ''' </summary>
    ''' <param name="amount">当月の保険料</param>
    ''' <returns>保険料控除額</returns>
    ''' <remarks></remarks>
    Private Function calcOldDeduction(ByVal amount As Integer) As Integer
        ' Tiers meet without a jump at each boundary: 25,000 returns 25,000 in either of the first
        ' two tiers, and 50,000 returns 37,500 in either of the next two. Every amount above
        ' 100,000 gives the 50,000 maximum.
        If amount <= 25000 Then
            Return amount
        Else
            If amount <= 50000 Then
                ' Math.Ceiling rounds a half-yen up. For example, 40,001 / 2 = 20,000.5, which
                ' becomes 20,001, plus 12,500 gives 32,501.
                Return CInt(Math.Ceiling(amount / 2) + 12500)
            Else
                If amount <= 100000 Then
                    ' Example: 80,000 / 4 = 20,000, plus 25,000 gives 45,000.
                    Return CInt(Math.Ceiling(amount / 4) + 25000)
                Else
                    Return 50000
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' 新制度の保険料控除額を計算する
    ''' </summary>
    ''' <param name="amount">当月の保険料</param>
    ''' <returns>保険料控除額</returns>
    ''' <remarks></remarks>
    Private Function calcNewDeduction(ByVal amount As Integer) As Integer
        ' Same tier shape as calcOldDeduction, with every breakpoint and the 40,000 ceiling set at
        ' four fifths of the old values. At 40,000 both middle tiers give 30,000, and at 80,000
        ' the result is 40,000.
        If amount <= 20000 Then
            Return amount
        Else
            If amount <= 40000 Then
                ' Example: 30,000 / 2 = 15,000, plus 10,000 gives 25,000; an odd amount such as
                ' 30,001 rounds up to 25,001.
                Return CInt(Math.Ceiling(amount / 2) + 10000)
            Else
                If amount <= 80000 Then
                    ' Example: 60,000 / 4 = 15,000, plus 20,000 gives 35,000.
                    Return CInt(Math.Ceiling(amount / 4) + 20000)
                Else
                    Return 40000
                End If
            End If
        End If
    End Function


    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim allClear As MsgBoxResult '全てクリアか否か

        ' Clearing resets every grid and total, so the user must confirm it first.
        allClear = MsgBox("入力した情報を全てクリアします。よろしいですか？", MsgBoxStyle.YesNo)

        ' Answering No leaves the entered data and the last calculated figures unchanged.
        If allClear = MsgBoxResult.Yes Then
            initForm()
        End If

    End Sub

    ''' <summary>
    ''' 指定されたグリッドをクリアする
    ''' </summary>
    ''' <param name="grid">クリア対象のグリッド</param>
    ''' <remarks></remarks>
    Private Sub clearGrid(ByVal grid As C1FlexGrid)
        ' グリッドクリア
        With grid
            ' The loop clears only data rows, leaving header rows and the row count as they are.
            For i As Integer = .Rows.Fixed To .Rows.Count - 1
                ' Setting the cell to Nothing removes the value, so the cell shows as empty.
                .Item(i, 0) = Nothing
            Next
        End With
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The form is reset before the title is changed, so every total box shows 0 from the first
        ' display.
        initForm()
        'フォームのバージョンを入れる
        Me.Text = String.Format("{0}  Ver. {1:0}.{2:0}.{3:0}", Me.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' プログラムを終了する
        Dim exitChk As MsgBoxResult '終了確認

        ' Exiting is confirmed because the entered data is not kept once the program ends.
        exitChk = MsgBox("保険料控除計算を終了しますか？", MsgBoxStyle.YesNo)

        If exitChk = MsgBoxResult.Yes Then
            ' Application.Exit closes every open form and ends the message loop, not just this
            ' form.
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' The calculation runs only when this button is pressed, so totals do not update while grid
    ''' cells are being edited.
    ''' </summary>
    Private Sub btnCalcDeduction_Click(sender As System.Object, e As System.EventArgs) Handles btnCalcDeduction.Click
        ' 保険料控除額を計算する
        calcInsuranceDeduction()

    End Sub

End Class
