<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.fgrdOldLifeInsurance = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblOldLifeInsurance = New System.Windows.Forms.TextBox()
        Me.lblOldPersonalPension = New System.Windows.Forms.TextBox()
        Me.fgrdOldPersonalPension = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.fgrdNewPersonalPension = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.fgrdNewNursingInsurance = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.fgrdNewLifeInsurance = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.pnlResult = New System.Windows.Forms.Panel()
        Me.txtDeductionTotal = New System.Windows.Forms.TextBox()
        Me.txtNursingInsuranceDeduction = New System.Windows.Forms.TextBox()
        Me.txtPersonalPensionDeductionTmp = New System.Windows.Forms.TextBox()
        Me.txtPersonalPensionDeduction = New System.Windows.Forms.TextBox()
        Me.txtLifeInsuranceDeductionTmp = New System.Windows.Forms.TextBox()
        Me.txtLifeInsuranceDeduction = New System.Windows.Forms.TextBox()
        Me.txtNewPersonalPensionDeduction = New System.Windows.Forms.TextBox()
        Me.txtOldPersonalPensionDeduction = New System.Windows.Forms.TextBox()
        Me.txtNewLifeInsuranceDeduction = New System.Windows.Forms.TextBox()
        Me.txtOldLifeInsuranceDeduction = New System.Windows.Forms.TextBox()
        Me.txtNewNursingInsuranceTotal = New System.Windows.Forms.TextBox()
        Me.txtNewPersonalPensionTotal = New System.Windows.Forms.TextBox()
        Me.txtOldPersonalPensionTotal = New System.Windows.Forms.TextBox()
        Me.txtNewLifeInsuranceTotal = New System.Windows.Forms.TextBox()
        Me.txtOldLifeInsuranceTotal = New System.Windows.Forms.TextBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.btnCalcDeduction = New System.Windows.Forms.Button()
        CType(Me.fgrdOldLifeInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgrdOldPersonalPension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgrdNewPersonalPension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgrdNewNursingInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgrdNewLifeInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlResult.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'fgrdOldLifeInsurance
        '
        Me.fgrdOldLifeInsurance.ColumnInfo = "1,0,0,0,0,110,Columns:0{Width:90;AllowSorting:False;AllowDragging:False;AllowResi" & _
    "zing:False;Style:""Format:""""C0"""";DataType:System.UInt32;TextAlign:GeneralCenter;"";}" & _
    Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgrdOldLifeInsurance.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fgrdOldLifeInsurance.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgrdOldLifeInsurance.Location = New System.Drawing.Point(12, 76)
        Me.fgrdOldLifeInsurance.Margin = New System.Windows.Forms.Padding(4)
        Me.fgrdOldLifeInsurance.Name = "fgrdOldLifeInsurance"
        Me.fgrdOldLifeInsurance.Rows.Count = 5
        Me.fgrdOldLifeInsurance.Rows.DefaultSize = 22
        Me.fgrdOldLifeInsurance.Rows.Fixed = 0
        Me.fgrdOldLifeInsurance.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgrdOldLifeInsurance.Size = New System.Drawing.Size(93, 114)
        Me.fgrdOldLifeInsurance.StyleInfo = resources.GetString("fgrdOldLifeInsurance.StyleInfo")
        Me.fgrdOldLifeInsurance.TabIndex = 0
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(12, 499)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(322, 45)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "全てクリア"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblOldLifeInsurance
        '
        Me.lblOldLifeInsurance.BackColor = System.Drawing.Color.Silver
        Me.lblOldLifeInsurance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblOldLifeInsurance.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOldLifeInsurance.ForeColor = System.Drawing.Color.Black
        Me.lblOldLifeInsurance.Location = New System.Drawing.Point(9, 58)
        Me.lblOldLifeInsurance.Name = "lblOldLifeInsurance"
        Me.lblOldLifeInsurance.Size = New System.Drawing.Size(104, 13)
        Me.lblOldLifeInsurance.TabIndex = 1
        Me.lblOldLifeInsurance.TabStop = False
        Me.lblOldLifeInsurance.Text = "一般の生命保険"
        Me.lblOldLifeInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOldPersonalPension
        '
        Me.lblOldPersonalPension.BackColor = System.Drawing.Color.Silver
        Me.lblOldPersonalPension.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblOldPersonalPension.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOldPersonalPension.ForeColor = System.Drawing.Color.Black
        Me.lblOldPersonalPension.Location = New System.Drawing.Point(211, 58)
        Me.lblOldPersonalPension.Name = "lblOldPersonalPension"
        Me.lblOldPersonalPension.Size = New System.Drawing.Size(93, 13)
        Me.lblOldPersonalPension.TabIndex = 3
        Me.lblOldPersonalPension.TabStop = False
        Me.lblOldPersonalPension.Text = "個人年金保険"
        Me.lblOldPersonalPension.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fgrdOldPersonalPension
        '
        Me.fgrdOldPersonalPension.ColumnInfo = "1,0,0,0,0,110,Columns:0{Width:90;AllowSorting:False;AllowDragging:False;AllowResi" & _
    "zing:False;Style:""Format:""""C0"""";DataType:System.UInt32;TextAlign:GeneralCenter;"";}" & _
    Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgrdOldPersonalPension.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fgrdOldPersonalPension.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgrdOldPersonalPension.Location = New System.Drawing.Point(211, 76)
        Me.fgrdOldPersonalPension.Margin = New System.Windows.Forms.Padding(4)
        Me.fgrdOldPersonalPension.Name = "fgrdOldPersonalPension"
        Me.fgrdOldPersonalPension.Rows.Count = 5
        Me.fgrdOldPersonalPension.Rows.DefaultSize = 22
        Me.fgrdOldPersonalPension.Rows.Fixed = 0
        Me.fgrdOldPersonalPension.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgrdOldPersonalPension.Size = New System.Drawing.Size(93, 114)
        Me.fgrdOldPersonalPension.StyleInfo = resources.GetString("fgrdOldPersonalPension.StyleInfo")
        Me.fgrdOldPersonalPension.TabIndex = 1
        '
        'fgrdNewPersonalPension
        '
        Me.fgrdNewPersonalPension.ColumnInfo = "1,0,0,0,0,110,Columns:0{Width:90;AllowSorting:False;AllowDragging:False;AllowResi" & _
    "zing:False;Style:""Format:""""C0"""";DataType:System.UInt32;TextAlign:GeneralCenter;"";}" & _
    Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgrdNewPersonalPension.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fgrdNewPersonalPension.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgrdNewPersonalPension.Location = New System.Drawing.Point(212, 76)
        Me.fgrdNewPersonalPension.Margin = New System.Windows.Forms.Padding(4)
        Me.fgrdNewPersonalPension.Name = "fgrdNewPersonalPension"
        Me.fgrdNewPersonalPension.Rows.Count = 5
        Me.fgrdNewPersonalPension.Rows.DefaultSize = 22
        Me.fgrdNewPersonalPension.Rows.Fixed = 0
        Me.fgrdNewPersonalPension.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgrdNewPersonalPension.Size = New System.Drawing.Size(93, 114)
        Me.fgrdNewPersonalPension.StyleInfo = resources.GetString("fgrdNewPersonalPension.StyleInfo")
        Me.fgrdNewPersonalPension.TabIndex = 2
        '
        'fgrdNewNursingInsurance
        '
        Me.fgrdNewNursingInsurance.ColumnInfo = "1,0,0,0,0,110,Columns:0{Width:90;AllowSorting:False;AllowDragging:False;AllowResi" & _
    "zing:False;Style:""Format:""""C0"""";DataType:System.UInt32;TextAlign:GeneralCenter;"";}" & _
    Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgrdNewNursingInsurance.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fgrdNewNursingInsurance.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgrdNewNursingInsurance.Location = New System.Drawing.Point(111, 76)
        Me.fgrdNewNursingInsurance.Margin = New System.Windows.Forms.Padding(4)
        Me.fgrdNewNursingInsurance.Name = "fgrdNewNursingInsurance"
        Me.fgrdNewNursingInsurance.Rows.Count = 5
        Me.fgrdNewNursingInsurance.Rows.DefaultSize = 22
        Me.fgrdNewNursingInsurance.Rows.Fixed = 0
        Me.fgrdNewNursingInsurance.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgrdNewNursingInsurance.Size = New System.Drawing.Size(93, 114)
        Me.fgrdNewNursingInsurance.StyleInfo = resources.GetString("fgrdNewNursingInsurance.StyleInfo")
        Me.fgrdNewNursingInsurance.TabIndex = 1
        '
        'fgrdNewLifeInsurance
        '
        Me.fgrdNewLifeInsurance.ColumnInfo = "1,0,0,0,0,110,Columns:0{Width:90;AllowSorting:False;AllowDragging:False;AllowResi" & _
    "zing:False;Style:""Format:""""C0"""";DataType:System.UInt32;TextAlign:GeneralCenter;"";}" & _
    Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgrdNewLifeInsurance.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fgrdNewLifeInsurance.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgrdNewLifeInsurance.Location = New System.Drawing.Point(12, 76)
        Me.fgrdNewLifeInsurance.Margin = New System.Windows.Forms.Padding(4)
        Me.fgrdNewLifeInsurance.Name = "fgrdNewLifeInsurance"
        Me.fgrdNewLifeInsurance.Rows.Count = 5
        Me.fgrdNewLifeInsurance.Rows.DefaultSize = 22
        Me.fgrdNewLifeInsurance.Rows.Fixed = 0
        Me.fgrdNewLifeInsurance.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.fgrdNewLifeInsurance.Size = New System.Drawing.Size(93, 114)
        Me.fgrdNewLifeInsurance.StyleInfo = resources.GetString("fgrdNewLifeInsurance.StyleInfo")
        Me.fgrdNewLifeInsurance.TabIndex = 0
        '
        'pnlResult
        '
        Me.pnlResult.BackgroundImage = CType(resources.GetObject("pnlResult.BackgroundImage"), System.Drawing.Image)
        Me.pnlResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlResult.Controls.Add(Me.txtDeductionTotal)
        Me.pnlResult.Controls.Add(Me.txtNursingInsuranceDeduction)
        Me.pnlResult.Controls.Add(Me.txtPersonalPensionDeductionTmp)
        Me.pnlResult.Controls.Add(Me.txtPersonalPensionDeduction)
        Me.pnlResult.Controls.Add(Me.txtLifeInsuranceDeductionTmp)
        Me.pnlResult.Controls.Add(Me.txtLifeInsuranceDeduction)
        Me.pnlResult.Controls.Add(Me.txtNewPersonalPensionDeduction)
        Me.pnlResult.Controls.Add(Me.txtOldPersonalPensionDeduction)
        Me.pnlResult.Controls.Add(Me.txtNewLifeInsuranceDeduction)
        Me.pnlResult.Controls.Add(Me.txtOldLifeInsuranceDeduction)
        Me.pnlResult.Controls.Add(Me.txtNewNursingInsuranceTotal)
        Me.pnlResult.Controls.Add(Me.txtNewPersonalPensionTotal)
        Me.pnlResult.Controls.Add(Me.txtOldPersonalPensionTotal)
        Me.pnlResult.Controls.Add(Me.txtNewLifeInsuranceTotal)
        Me.pnlResult.Controls.Add(Me.txtOldLifeInsuranceTotal)
        Me.pnlResult.Location = New System.Drawing.Point(342, 12)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(754, 584)
        Me.pnlResult.TabIndex = 5
        '
        'txtDeductionTotal
        '
        Me.txtDeductionTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDeductionTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeductionTotal.ForeColor = System.Drawing.Color.Red
        Me.txtDeductionTotal.Location = New System.Drawing.Point(640, 547)
        Me.txtDeductionTotal.Name = "txtDeductionTotal"
        Me.txtDeductionTotal.Size = New System.Drawing.Size(83, 15)
        Me.txtDeductionTotal.TabIndex = 14
        Me.txtDeductionTotal.TabStop = False
        Me.txtDeductionTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNursingInsuranceDeduction
        '
        Me.txtNursingInsuranceDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNursingInsuranceDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNursingInsuranceDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtNursingInsuranceDeduction.Location = New System.Drawing.Point(644, 316)
        Me.txtNursingInsuranceDeduction.Name = "txtNursingInsuranceDeduction"
        Me.txtNursingInsuranceDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtNursingInsuranceDeduction.TabIndex = 13
        Me.txtNursingInsuranceDeduction.TabStop = False
        Me.txtNursingInsuranceDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPersonalPensionDeductionTmp
        '
        Me.txtPersonalPensionDeductionTmp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPersonalPensionDeductionTmp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersonalPensionDeductionTmp.ForeColor = System.Drawing.Color.Red
        Me.txtPersonalPensionDeductionTmp.Location = New System.Drawing.Point(644, 421)
        Me.txtPersonalPensionDeductionTmp.Name = "txtPersonalPensionDeductionTmp"
        Me.txtPersonalPensionDeductionTmp.Size = New System.Drawing.Size(83, 15)
        Me.txtPersonalPensionDeductionTmp.TabIndex = 12
        Me.txtPersonalPensionDeductionTmp.TabStop = False
        Me.txtPersonalPensionDeductionTmp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPersonalPensionDeduction
        '
        Me.txtPersonalPensionDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPersonalPensionDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersonalPensionDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtPersonalPensionDeduction.Location = New System.Drawing.Point(644, 451)
        Me.txtPersonalPensionDeduction.Name = "txtPersonalPensionDeduction"
        Me.txtPersonalPensionDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtPersonalPensionDeduction.TabIndex = 11
        Me.txtPersonalPensionDeduction.TabStop = False
        Me.txtPersonalPensionDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLifeInsuranceDeductionTmp
        '
        Me.txtLifeInsuranceDeductionTmp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLifeInsuranceDeductionTmp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLifeInsuranceDeductionTmp.ForeColor = System.Drawing.Color.Red
        Me.txtLifeInsuranceDeductionTmp.Location = New System.Drawing.Point(644, 207)
        Me.txtLifeInsuranceDeductionTmp.Name = "txtLifeInsuranceDeductionTmp"
        Me.txtLifeInsuranceDeductionTmp.Size = New System.Drawing.Size(83, 15)
        Me.txtLifeInsuranceDeductionTmp.TabIndex = 10
        Me.txtLifeInsuranceDeductionTmp.TabStop = False
        Me.txtLifeInsuranceDeductionTmp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLifeInsuranceDeduction
        '
        Me.txtLifeInsuranceDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLifeInsuranceDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLifeInsuranceDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtLifeInsuranceDeduction.Location = New System.Drawing.Point(644, 237)
        Me.txtLifeInsuranceDeduction.Name = "txtLifeInsuranceDeduction"
        Me.txtLifeInsuranceDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtLifeInsuranceDeduction.TabIndex = 9
        Me.txtLifeInsuranceDeduction.TabStop = False
        Me.txtLifeInsuranceDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewPersonalPensionDeduction
        '
        Me.txtNewPersonalPensionDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNewPersonalPensionDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNewPersonalPensionDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtNewPersonalPensionDeduction.Location = New System.Drawing.Point(433, 421)
        Me.txtNewPersonalPensionDeduction.Name = "txtNewPersonalPensionDeduction"
        Me.txtNewPersonalPensionDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtNewPersonalPensionDeduction.TabIndex = 8
        Me.txtNewPersonalPensionDeduction.TabStop = False
        Me.txtNewPersonalPensionDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOldPersonalPensionDeduction
        '
        Me.txtOldPersonalPensionDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOldPersonalPensionDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldPersonalPensionDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtOldPersonalPensionDeduction.Location = New System.Drawing.Point(433, 451)
        Me.txtOldPersonalPensionDeduction.Name = "txtOldPersonalPensionDeduction"
        Me.txtOldPersonalPensionDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtOldPersonalPensionDeduction.TabIndex = 7
        Me.txtOldPersonalPensionDeduction.TabStop = False
        Me.txtOldPersonalPensionDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewLifeInsuranceDeduction
        '
        Me.txtNewLifeInsuranceDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNewLifeInsuranceDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNewLifeInsuranceDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtNewLifeInsuranceDeduction.Location = New System.Drawing.Point(433, 207)
        Me.txtNewLifeInsuranceDeduction.Name = "txtNewLifeInsuranceDeduction"
        Me.txtNewLifeInsuranceDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtNewLifeInsuranceDeduction.TabIndex = 6
        Me.txtNewLifeInsuranceDeduction.TabStop = False
        Me.txtNewLifeInsuranceDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOldLifeInsuranceDeduction
        '
        Me.txtOldLifeInsuranceDeduction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOldLifeInsuranceDeduction.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldLifeInsuranceDeduction.ForeColor = System.Drawing.Color.Red
        Me.txtOldLifeInsuranceDeduction.Location = New System.Drawing.Point(433, 237)
        Me.txtOldLifeInsuranceDeduction.Name = "txtOldLifeInsuranceDeduction"
        Me.txtOldLifeInsuranceDeduction.Size = New System.Drawing.Size(83, 15)
        Me.txtOldLifeInsuranceDeduction.TabIndex = 5
        Me.txtOldLifeInsuranceDeduction.TabStop = False
        Me.txtOldLifeInsuranceDeduction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewNursingInsuranceTotal
        '
        Me.txtNewNursingInsuranceTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNewNursingInsuranceTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNewNursingInsuranceTotal.ForeColor = System.Drawing.Color.Red
        Me.txtNewNursingInsuranceTotal.Location = New System.Drawing.Point(169, 314)
        Me.txtNewNursingInsuranceTotal.Name = "txtNewNursingInsuranceTotal"
        Me.txtNewNursingInsuranceTotal.Size = New System.Drawing.Size(58, 15)
        Me.txtNewNursingInsuranceTotal.TabIndex = 4
        Me.txtNewNursingInsuranceTotal.TabStop = False
        Me.txtNewNursingInsuranceTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewPersonalPensionTotal
        '
        Me.txtNewPersonalPensionTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNewPersonalPensionTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNewPersonalPensionTotal.ForeColor = System.Drawing.Color.Red
        Me.txtNewPersonalPensionTotal.Location = New System.Drawing.Point(169, 417)
        Me.txtNewPersonalPensionTotal.Name = "txtNewPersonalPensionTotal"
        Me.txtNewPersonalPensionTotal.Size = New System.Drawing.Size(58, 15)
        Me.txtNewPersonalPensionTotal.TabIndex = 3
        Me.txtNewPersonalPensionTotal.TabStop = False
        Me.txtNewPersonalPensionTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOldPersonalPensionTotal
        '
        Me.txtOldPersonalPensionTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOldPersonalPensionTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldPersonalPensionTotal.ForeColor = System.Drawing.Color.Red
        Me.txtOldPersonalPensionTotal.Location = New System.Drawing.Point(169, 447)
        Me.txtOldPersonalPensionTotal.Name = "txtOldPersonalPensionTotal"
        Me.txtOldPersonalPensionTotal.Size = New System.Drawing.Size(58, 15)
        Me.txtOldPersonalPensionTotal.TabIndex = 2
        Me.txtOldPersonalPensionTotal.TabStop = False
        Me.txtOldPersonalPensionTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNewLifeInsuranceTotal
        '
        Me.txtNewLifeInsuranceTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNewLifeInsuranceTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNewLifeInsuranceTotal.ForeColor = System.Drawing.Color.Red
        Me.txtNewLifeInsuranceTotal.Location = New System.Drawing.Point(169, 204)
        Me.txtNewLifeInsuranceTotal.Name = "txtNewLifeInsuranceTotal"
        Me.txtNewLifeInsuranceTotal.Size = New System.Drawing.Size(58, 15)
        Me.txtNewLifeInsuranceTotal.TabIndex = 1
        Me.txtNewLifeInsuranceTotal.TabStop = False
        Me.txtNewLifeInsuranceTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOldLifeInsuranceTotal
        '
        Me.txtOldLifeInsuranceTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOldLifeInsuranceTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldLifeInsuranceTotal.ForeColor = System.Drawing.Color.Red
        Me.txtOldLifeInsuranceTotal.Location = New System.Drawing.Point(169, 234)
        Me.txtOldLifeInsuranceTotal.Name = "txtOldLifeInsuranceTotal"
        Me.txtOldLifeInsuranceTotal.Size = New System.Drawing.Size(58, 15)
        Me.txtOldLifeInsuranceTotal.TabIndex = 0
        Me.txtOldLifeInsuranceTotal.TabStop = False
        Me.txtOldLifeInsuranceTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(12, 550)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(322, 45)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "終　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.lblOldPersonalPension)
        Me.Panel2.Controls.Add(Me.fgrdOldLifeInsurance)
        Me.Panel2.Controls.Add(Me.fgrdOldPersonalPension)
        Me.Panel2.Controls.Add(Me.lblOldLifeInsurance)
        Me.Panel2.Location = New System.Drawing.Point(11, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(322, 205)
        Me.Panel2.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Silver
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(8, 30)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(298, 15)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "旧制度が適用される保険料を入力してください。"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(-1, -1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(320, 23)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "【旧制度適用】保険料"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Controls.Add(Me.fgrdNewPersonalPension)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.TextBox8)
        Me.Panel4.Controls.Add(Me.fgrdNewNursingInsurance)
        Me.Panel4.Controls.Add(Me.fgrdNewLifeInsurance)
        Me.Panel4.Location = New System.Drawing.Point(10, 228)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(322, 205)
        Me.Panel4.TabIndex = 1
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Silver
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox4.Location = New System.Drawing.Point(12, 31)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(298, 15)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "新制度が適用される保険料を入力してください。"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LimeGreen
        Me.TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(-1, -1)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(320, 23)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "【新制度適用】保険料"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Silver
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(112, 59)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(93, 13)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "介護医療保険"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Silver
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(211, 59)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(93, 13)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "個人年金保険"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Silver
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(10, 59)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(101, 13)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "一般の生命保険"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCalcDeduction
        '
        Me.btnCalcDeduction.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCalcDeduction.ForeColor = System.Drawing.Color.Red
        Me.btnCalcDeduction.Location = New System.Drawing.Point(12, 448)
        Me.btnCalcDeduction.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCalcDeduction.Name = "btnCalcDeduction"
        Me.btnCalcDeduction.Size = New System.Drawing.Size(322, 45)
        Me.btnCalcDeduction.TabIndex = 2
        Me.btnCalcDeduction.Text = "保険料控除額を計算する"
        Me.btnCalcDeduction.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1105, 606)
        Me.Controls.Add(Me.btnCalcDeduction)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.pnlResult)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.Text = "生命保険料控除額計算サポートツール"
        CType(Me.fgrdOldLifeInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgrdOldPersonalPension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgrdNewPersonalPension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgrdNewNursingInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgrdNewLifeInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlResult.ResumeLayout(False)
        Me.pnlResult.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fgrdOldLifeInsurance As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblOldLifeInsurance As System.Windows.Forms.TextBox
    Friend WithEvents pnlResult As System.Windows.Forms.Panel
    Friend WithEvents txtOldLifeInsuranceTotal As System.Windows.Forms.TextBox
    Friend WithEvents fgrdNewPersonalPension As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents fgrdNewNursingInsurance As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents fgrdNewLifeInsurance As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents txtNewLifeInsuranceTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblOldPersonalPension As System.Windows.Forms.TextBox
    Friend WithEvents fgrdOldPersonalPension As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNewNursingInsuranceTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPersonalPensionTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtOldPersonalPensionTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPersonalPensionDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtOldPersonalPensionDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtNewLifeInsuranceDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtOldLifeInsuranceDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtNursingInsuranceDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtPersonalPensionDeductionTmp As System.Windows.Forms.TextBox
    Friend WithEvents txtPersonalPensionDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtLifeInsuranceDeductionTmp As System.Windows.Forms.TextBox
    Friend WithEvents txtLifeInsuranceDeduction As System.Windows.Forms.TextBox
    Friend WithEvents txtDeductionTotal As System.Windows.Forms.TextBox
    Friend WithEvents btnCalcDeduction As System.Windows.Forms.Button

End Class
