<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class Template_MT0322
    Inherits GrapeCity.Win.MultiRow.Template

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border38 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border39 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border40 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border41 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border42 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border43 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border44 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border45 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border46 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border47 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border48 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border49 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border50 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border51 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border52 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border53 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border54 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border55 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border56 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border57 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border58 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border59 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border60 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border61 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border62 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border63 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell14 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell15 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell16 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell17 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell18 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell19 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell20 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell21 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.JAN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.HINBAN = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.KOSU = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.DKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.UKIN = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.UKINS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.chkDelete = New GrapeCity.Win.MultiRow.CheckBoxCell()
        Me.CM = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.MAKER = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.BUMON = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.JAN_NM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TEIKA = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.KAKERITU = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.DKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.UKEI = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.KISETU = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.TAG = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.MAISU = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.COLOR = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.SIZE = New GrapeCity.Win.MultiRow.TextBoxCell()
        '
        'Row
        '
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Me.Row.Border = Border1
        Me.Row.Cells.Add(Me.JAN)
        Me.Row.Cells.Add(Me.HINBAN)
        Me.Row.Cells.Add(Me.COLOR)
        Me.Row.Cells.Add(Me.SIZE)
        Me.Row.Cells.Add(Me.KOSU)
        Me.Row.Cells.Add(Me.DKIN)
        Me.Row.Cells.Add(Me.UKIN)
        Me.Row.Cells.Add(Me.UKINS)
        Me.Row.Cells.Add(Me.chkDelete)
        Me.Row.Cells.Add(Me.CM)
        Me.Row.Cells.Add(Me.MAKER)
        Me.Row.Cells.Add(Me.BUMON)
        Me.Row.Cells.Add(Me.JAN_NM)
        Me.Row.Cells.Add(Me.TEIKA)
        Me.Row.Cells.Add(Me.KAKERITU)
        Me.Row.Cells.Add(Me.DKEI)
        Me.Row.Cells.Add(Me.UKEI)
        Me.Row.Cells.Add(Me.KISETU)
        Me.Row.Cells.Add(Me.TAG)
        Me.Row.Cells.Add(Me.MAISU)
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Height = 40
        Me.Row.Width = 991
        '
        'ColumnHeaderSection1
        '
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell10)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell11)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell12)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell13)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell14)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell15)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell16)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell17)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell18)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell19)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell20)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell21)
        Me.ColumnHeaderSection1.Height = 44
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderSection1.Width = 991
        '
        'ColumnHeaderCell1
        '
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell1.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(30, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(122, 22)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle1.Border = Border22
        CellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle1.ForeColor = System.Drawing.SystemColors.Info
        CellStyle1.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAngle = 0.0!
        CellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle1.TextIndent = 0
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell1.Style = CellStyle1
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Value = "商品コード*"
        '
        'ColumnHeaderCell2
        '
        Me.ColumnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(152, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(151, 22)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle2.Border = Border23
        CellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle2.ForeColor = System.Drawing.SystemColors.Info
        CellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAngle = 0.0!
        CellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle2.TextIndent = 0
        CellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell2.Style = CellStyle2
        Me.ColumnHeaderCell2.TabIndex = 0
        Me.ColumnHeaderCell2.Value = "品　番*"
        '
        'ColumnHeaderCell3
        '
        Me.ColumnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(303, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(140, 22)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle3.Border = Border24
        CellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle3.ForeColor = System.Drawing.SystemColors.Info
        CellStyle3.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAngle = 0.0!
        CellStyle3.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle3.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle3.TextIndent = 0
        CellStyle3.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell3.Style = CellStyle3
        Me.ColumnHeaderCell3.TabIndex = 0
        Me.ColumnHeaderCell3.Value = "カラー"
        '
        'ColumnHeaderCell4
        '
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(443, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(140, 22)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle4.Border = Border25
        CellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle4.ForeColor = System.Drawing.SystemColors.Info
        CellStyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAngle = 0.0!
        CellStyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle4.TextIndent = 0
        CellStyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell4.Style = CellStyle4
        Me.ColumnHeaderCell4.TabIndex = 0
        Me.ColumnHeaderCell4.Value = "サイズ"
        '
        'ColumnHeaderCell5
        '
        Me.ColumnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(583, 0)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(69, 22)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle5.Border = Border26
        CellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle5.ForeColor = System.Drawing.SystemColors.Info
        CellStyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAngle = 0.0!
        CellStyle5.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle5.TextIndent = 0
        CellStyle5.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell5.Style = CellStyle5
        Me.ColumnHeaderCell5.TabIndex = 0
        Me.ColumnHeaderCell5.Value = "数量"
        '
        'ColumnHeaderCell6
        '
        Me.ColumnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell6.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(652, 0)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(96, 22)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle6.Border = Border27
        CellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle6.ForeColor = System.Drawing.SystemColors.Info
        CellStyle6.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAngle = 0.0!
        CellStyle6.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle6.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle6.TextIndent = 0
        CellStyle6.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell6.Style = CellStyle6
        Me.ColumnHeaderCell6.TabIndex = 0
        Me.ColumnHeaderCell6.Value = "原単価"
        '
        'ColumnHeaderCell7
        '
        Me.ColumnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell7.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(748, 0)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(96, 22)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle7.Border = Border28
        CellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle7.ForeColor = System.Drawing.SystemColors.Info
        CellStyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAngle = 0.0!
        CellStyle7.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle7.TextIndent = 0
        CellStyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell7.Style = CellStyle7
        Me.ColumnHeaderCell7.TabIndex = 0
        Me.ColumnHeaderCell7.Value = "売単価(税抜)"
        '
        'ColumnHeaderCell8
        '
        Me.ColumnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell8.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(844, 0)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(98, 22)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle8.Border = Border29
        CellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.SystemColors.Info
        CellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAngle = 0.0!
        CellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle8.TextIndent = 0
        CellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell8.Style = CellStyle8
        Me.ColumnHeaderCell8.TabIndex = 0
        Me.ColumnHeaderCell8.Value = "売単価(税込)"
        '
        'ColumnHeaderCell9
        '
        Me.ColumnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell9.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(942, 0)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(49, 22)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle9.Border = Border30
        CellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle9.ForeColor = System.Drawing.SystemColors.Info
        CellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAngle = 0.0!
        CellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle9.TextIndent = 0
        CellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell9.Style = CellStyle9
        Me.ColumnHeaderCell9.TabIndex = 0
        Me.ColumnHeaderCell9.Value = "取消"
        '
        'ColumnHeaderCell10
        '
        Me.ColumnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell10.Location = New System.Drawing.Point(30, 22)
        Me.ColumnHeaderCell10.Name = "ColumnHeaderCell10"
        Me.ColumnHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell10.Size = New System.Drawing.Size(38, 22)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle10.Border = Border31
        CellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ForeColor = System.Drawing.SystemColors.Info
        CellStyle10.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAngle = 0.0!
        CellStyle10.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle10.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle10.TextIndent = 0
        CellStyle10.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell10.Style = CellStyle10
        Me.ColumnHeaderCell10.TabIndex = 0
        Me.ColumnHeaderCell10.Value = "CM"
        '
        'ColumnHeaderCell11
        '
        Me.ColumnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell11.Location = New System.Drawing.Point(68, 22)
        Me.ColumnHeaderCell11.Name = "ColumnHeaderCell11"
        Me.ColumnHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell11.Size = New System.Drawing.Size(84, 22)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle11.Border = Border32
        CellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ForeColor = System.Drawing.SystemColors.Info
        CellStyle11.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAngle = 0.0!
        CellStyle11.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle11.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle11.TextIndent = 0
        CellStyle11.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell11.Style = CellStyle11
        Me.ColumnHeaderCell11.TabIndex = 0
        Me.ColumnHeaderCell11.Value = "メーカー*"
        '
        'ColumnHeaderCell12
        '
        Me.ColumnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell12.Location = New System.Drawing.Point(152, 22)
        Me.ColumnHeaderCell12.Name = "ColumnHeaderCell12"
        Me.ColumnHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell12.Size = New System.Drawing.Size(48, 22)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle12.Border = Border33
        CellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ForeColor = System.Drawing.SystemColors.Info
        CellStyle12.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAdjustment = GrapeCity.Win.MultiRow.TextAdjustment.ClearTypeGridFit
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAngle = 0.0!
        CellStyle12.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle12.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle12.TextIndent = 0
        CellStyle12.UseCompatibleTextRendering = GrapeCity.Win.MultiRow.MultiRowTriState.True
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell12.Style = CellStyle12
        Me.ColumnHeaderCell12.TabIndex = 0
        Me.ColumnHeaderCell12.Value = "部門*"
        '
        'ColumnHeaderCell13
        '
        Me.ColumnHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell13.Location = New System.Drawing.Point(200, 22)
        Me.ColumnHeaderCell13.Name = "ColumnHeaderCell13"
        Me.ColumnHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell13.Size = New System.Drawing.Size(243, 22)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle13.Border = Border34
        CellStyle13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ForeColor = System.Drawing.SystemColors.Info
        CellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAngle = 0.0!
        CellStyle13.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle13.TextIndent = 0
        CellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell13.Style = CellStyle13
        Me.ColumnHeaderCell13.TabIndex = 0
        Me.ColumnHeaderCell13.Value = "商品名称"
        '
        'ColumnHeaderCell14
        '
        Me.ColumnHeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell14.Location = New System.Drawing.Point(443, 22)
        Me.ColumnHeaderCell14.Name = "ColumnHeaderCell14"
        Me.ColumnHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell14.Size = New System.Drawing.Size(140, 22)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle14.Border = Border35
        CellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ForeColor = System.Drawing.SystemColors.Info
        CellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAngle = 0.0!
        CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle14.TextIndent = 0
        CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell14.Style = CellStyle14
        Me.ColumnHeaderCell14.TabIndex = 0
        Me.ColumnHeaderCell14.Value = "定　価"
        '
        'ColumnHeaderCell15
        '
        Me.ColumnHeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell15.Location = New System.Drawing.Point(583, 22)
        Me.ColumnHeaderCell15.Name = "ColumnHeaderCell15"
        Me.ColumnHeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell15.Size = New System.Drawing.Size(69, 22)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle15.Border = Border36
        CellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ForeColor = System.Drawing.SystemColors.Info
        CellStyle15.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAngle = 0.0!
        CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle15.TextIndent = 0
        CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell15.Style = CellStyle15
        Me.ColumnHeaderCell15.TabIndex = 0
        Me.ColumnHeaderCell15.Value = "掛率"
        '
        'ColumnHeaderCell16
        '
        Me.ColumnHeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell16.Location = New System.Drawing.Point(652, 22)
        Me.ColumnHeaderCell16.Name = "ColumnHeaderCell16"
        Me.ColumnHeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell16.Size = New System.Drawing.Size(96, 22)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle16.Border = Border37
        CellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.ForeColor = System.Drawing.SystemColors.Info
        CellStyle16.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.TextAngle = 0.0!
        CellStyle16.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle16.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle16.TextIndent = 0
        CellStyle16.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell16.Style = CellStyle16
        Me.ColumnHeaderCell16.TabIndex = 0
        Me.ColumnHeaderCell16.Value = "原価金額"
        '
        'ColumnHeaderCell17
        '
        Me.ColumnHeaderCell17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell17.Location = New System.Drawing.Point(748, 22)
        Me.ColumnHeaderCell17.Name = "ColumnHeaderCell17"
        Me.ColumnHeaderCell17.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell17.Size = New System.Drawing.Size(96, 22)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle17.Border = Border38
        CellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ForeColor = System.Drawing.SystemColors.Info
        CellStyle17.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAngle = 0.0!
        CellStyle17.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle17.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle17.TextIndent = 0
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell17.Style = CellStyle17
        Me.ColumnHeaderCell17.TabIndex = 0
        Me.ColumnHeaderCell17.Value = "売価金額"
        '
        'ColumnHeaderCell18
        '
        Me.ColumnHeaderCell18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell18.Location = New System.Drawing.Point(844, 22)
        Me.ColumnHeaderCell18.Name = "ColumnHeaderCell18"
        Me.ColumnHeaderCell18.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell18.Size = New System.Drawing.Size(46, 22)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle18.Border = Border39
        CellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ForeColor = System.Drawing.SystemColors.Info
        CellStyle18.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAngle = 0.0!
        CellStyle18.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle18.TextIndent = 0
        CellStyle18.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell18.Style = CellStyle18
        Me.ColumnHeaderCell18.TabIndex = 0
        Me.ColumnHeaderCell18.Value = "季節*"
        '
        'ColumnHeaderCell19
        '
        Me.ColumnHeaderCell19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell19.Location = New System.Drawing.Point(890, 22)
        Me.ColumnHeaderCell19.Name = "ColumnHeaderCell19"
        Me.ColumnHeaderCell19.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell19.Size = New System.Drawing.Size(52, 22)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle19.Border = Border40
        CellStyle19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.SystemColors.Info
        CellStyle19.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAngle = 0.0!
        CellStyle19.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle19.TextIndent = 0
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell19.Style = CellStyle19
        Me.ColumnHeaderCell19.TabIndex = 0
        Me.ColumnHeaderCell19.Value = "タグ*"
        '
        'ColumnHeaderCell20
        '
        Me.ColumnHeaderCell20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell20.Location = New System.Drawing.Point(942, 22)
        Me.ColumnHeaderCell20.Name = "ColumnHeaderCell20"
        Me.ColumnHeaderCell20.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell20.Size = New System.Drawing.Size(49, 22)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle20.Border = Border41
        CellStyle20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.ForeColor = System.Drawing.SystemColors.Info
        CellStyle20.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle20.TextAngle = 0.0!
        CellStyle20.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle20.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle20.TextIndent = 0
        CellStyle20.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell20.Style = CellStyle20
        Me.ColumnHeaderCell20.TabIndex = 0
        Me.ColumnHeaderCell20.Value = "枚数"
        '
        'ColumnHeaderCell21
        '
        Me.ColumnHeaderCell21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell21.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell21.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell21.Name = "ColumnHeaderCell21"
        Me.ColumnHeaderCell21.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell21.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell21.Size = New System.Drawing.Size(30, 44)
        CellStyle21.BackColor = System.Drawing.SystemColors.Control
        CellStyle21.Border = Border42
        CellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle21.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAngle = 0.0!
        CellStyle21.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle21.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle21.TextIndent = 0
        CellStyle21.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.ColumnHeaderCell21.Style = CellStyle21
        Me.ColumnHeaderCell21.TabIndex = 0
        '
        'JAN
        '
        Me.JAN.HighlightText = True
        Me.JAN.InterceptArrowKeys = False
        Me.JAN.Location = New System.Drawing.Point(30, 0)
        Me.JAN.Maximum = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.JAN.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JAN.Name = "JAN"
        Me.JAN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.JAN.ShowSpinButtonInEditState = False
        Me.JAN.Size = New System.Drawing.Size(122, 20)
        CellStyle22.BackColor = System.Drawing.SystemColors.Window
        Border43.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border43.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border43.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle22.Border = Border43
        CellStyle22.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle22.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle22.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle22.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.JAN.Style = CellStyle22
        Me.JAN.TabIndex = 0
        Me.JAN.Value = 0.0R
        '
        'HINBAN
        '
        Me.HINBAN.HighlightText = True
        Me.HINBAN.Location = New System.Drawing.Point(152, 0)
        Me.HINBAN.MaxLength = 15
        Me.HINBAN.Name = "HINBAN"
        Me.HINBAN.Size = New System.Drawing.Size(151, 20)
        CellStyle23.BackColor = System.Drawing.SystemColors.Window
        Border44.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border44.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border44.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle23.Border = Border44
        CellStyle23.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle23.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle23.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle23.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle23.TextAngle = 0.0!
        CellStyle23.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle23.TextIndent = 0
        CellStyle23.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.HINBAN.Style = CellStyle23
        Me.HINBAN.TabIndex = 2
        '
        'KOSU
        '
        Me.KOSU.HighlightText = True
        Me.KOSU.InterceptArrowKeys = False
        Me.KOSU.Location = New System.Drawing.Point(583, 0)
        Me.KOSU.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.KOSU.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.KOSU.Name = "KOSU"
        Me.KOSU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.KOSU.ShowSpinButtonInEditState = False
        Me.KOSU.Size = New System.Drawing.Size(69, 20)
        CellStyle24.BackColor = System.Drawing.SystemColors.Window
        Border45.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border45.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border45.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border45.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle24.Border = Border45
        CellStyle24.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle24.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle24.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle24.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.KOSU.Style = CellStyle24
        Me.KOSU.TabIndex = 8
        Me.KOSU.ThousandsSeparator = True
        Me.KOSU.Value = 0.0R
        '
        'DKIN
        '
        Me.DKIN.HighlightText = True
        Me.DKIN.InterceptArrowKeys = False
        Me.DKIN.Location = New System.Drawing.Point(652, 0)
        Me.DKIN.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.DKIN.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.DKIN.Name = "DKIN"
        Me.DKIN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.DKIN.ShowSpinButtonInEditState = False
        Me.DKIN.Size = New System.Drawing.Size(96, 20)
        CellStyle25.BackColor = System.Drawing.SystemColors.Window
        Border46.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border46.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border46.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border46.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle25.Border = Border46
        CellStyle25.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle25.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle25.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle25.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.DKIN.Style = CellStyle25
        Me.DKIN.TabIndex = 9
        Me.DKIN.ThousandsSeparator = True
        Me.DKIN.Value = 0.0R
        '
        'UKIN
        '
        Me.UKIN.HighlightText = True
        Me.UKIN.InterceptArrowKeys = False
        Me.UKIN.Location = New System.Drawing.Point(748, 0)
        Me.UKIN.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.UKIN.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.UKIN.Name = "UKIN"
        Me.UKIN.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.UKIN.ShowSpinButtonInEditState = False
        Me.UKIN.Size = New System.Drawing.Size(96, 20)
        CellStyle26.BackColor = System.Drawing.SystemColors.Window
        Border47.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle26.Border = Border47
        CellStyle26.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle26.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle26.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle26.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.UKIN.Style = CellStyle26
        Me.UKIN.TabIndex = 10
        Me.UKIN.ThousandsSeparator = True
        Me.UKIN.Value = 0.0R
        '
        'UKINS
        '
        Me.UKINS.HighlightText = True
        Me.UKINS.InterceptArrowKeys = False
        Me.UKINS.Location = New System.Drawing.Point(844, 0)
        Me.UKINS.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.UKINS.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.UKINS.Name = "UKINS"
        Me.UKINS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.UKINS.ShowSpinButtonInEditState = False
        Me.UKINS.Size = New System.Drawing.Size(98, 20)
        CellStyle27.BackColor = System.Drawing.SystemColors.Window
        Border48.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border48.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border48.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle27.Border = Border48
        CellStyle27.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle27.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle27.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle27.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.UKINS.Style = CellStyle27
        Me.UKINS.TabIndex = 11
        Me.UKINS.ThousandsSeparator = True
        Me.UKINS.Value = 0.0R
        '
        'chkDelete
        '
        Me.chkDelete.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDelete.Location = New System.Drawing.Point(942, 0)
        Me.chkDelete.Name = "chkDelete"
        Me.chkDelete.Size = New System.Drawing.Size(49, 20)
        CellStyle28.BackColor = System.Drawing.SystemColors.Window
        Border49.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border49.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border49.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border49.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle28.Border = Border49
        CellStyle28.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle28.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle28.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle28.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.chkDelete.Style = CellStyle28
        Me.chkDelete.TabIndex = 15
        Me.chkDelete.TabStop = False
        Me.chkDelete.Text = ""
        Me.chkDelete.TrueValue = "1"
        Me.chkDelete.Value = False
        '
        'CM
        '
        Me.CM.Enabled = False
        Me.CM.Location = New System.Drawing.Point(30, 20)
        Me.CM.Name = "CM"
        Me.CM.Selectable = False
        Me.CM.Size = New System.Drawing.Size(38, 20)
        CellStyle29.BackColor = System.Drawing.SystemColors.Window
        Border50.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border50.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border50.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border50.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle29.Border = Border50
        CellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle29.ForeColor = System.Drawing.Color.Fuchsia
        CellStyle29.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle29.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle29.SelectionForeColor = System.Drawing.SystemColors.ControlText
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle29.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle29.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle29.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.CM.Style = CellStyle29
        Me.CM.TabIndex = 16
        Me.CM.TabStop = False
        Me.CM.Value = "CM"
        '
        'MAKER
        '
        Me.MAKER.HighlightText = True
        Me.MAKER.InterceptArrowKeys = False
        Me.MAKER.Location = New System.Drawing.Point(68, 20)
        Me.MAKER.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.MAKER.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MAKER.Name = "MAKER"
        Me.MAKER.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.MAKER.ShowSpinButtonInEditState = False
        Me.MAKER.Size = New System.Drawing.Size(84, 20)
        CellStyle30.BackColor = System.Drawing.SystemColors.Window
        Border51.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border51.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border51.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border51.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle30.Border = Border51
        CellStyle30.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle30.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle30.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle30.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.MAKER.Style = CellStyle30
        Me.MAKER.TabIndex = 1
        Me.MAKER.Value = 0.0R
        '
        'BUMON
        '
        Me.BUMON.HighlightText = True
        Me.BUMON.InterceptArrowKeys = False
        Me.BUMON.Location = New System.Drawing.Point(152, 20)
        Me.BUMON.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.BUMON.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BUMON.Name = "BUMON"
        Me.BUMON.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.BUMON.ShowSpinButtonInEditState = False
        Me.BUMON.Size = New System.Drawing.Size(48, 20)
        CellStyle31.BackColor = System.Drawing.SystemColors.Window
        Border52.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border52.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border52.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border52.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle31.Border = Border52
        CellStyle31.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle31.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle31.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.BUMON.Style = CellStyle31
        Me.BUMON.TabIndex = 3
        Me.BUMON.Value = 0.0R
        '
        'JAN_NM
        '
        Me.JAN_NM.HighlightText = True
        Me.JAN_NM.Location = New System.Drawing.Point(200, 20)
        Me.JAN_NM.MaxLength = 30
        Me.JAN_NM.Name = "JAN_NM"
        Me.JAN_NM.Size = New System.Drawing.Size(243, 20)
        CellStyle32.BackColor = System.Drawing.SystemColors.Window
        Border53.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border53.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border53.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle32.Border = Border53
        CellStyle32.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle32.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        CellStyle32.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle32.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.False
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle32.TextAngle = 0.0!
        CellStyle32.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle32.TextIndent = 0
        CellStyle32.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.JAN_NM.Style = CellStyle32
        Me.JAN_NM.TabIndex = 4
        '
        'TEIKA
        '
        Me.TEIKA.HighlightText = True
        Me.TEIKA.InterceptArrowKeys = False
        Me.TEIKA.Location = New System.Drawing.Point(443, 20)
        Me.TEIKA.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.TEIKA.Minimum = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.TEIKA.Name = "TEIKA"
        Me.TEIKA.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.TEIKA.ShowSpinButtonInEditState = False
        Me.TEIKA.Size = New System.Drawing.Size(140, 20)
        CellStyle33.BackColor = System.Drawing.SystemColors.Window
        Border54.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border54.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border54.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border54.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle33.Border = Border54
        CellStyle33.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle33.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle33.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle33.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.TEIKA.Style = CellStyle33
        Me.TEIKA.TabIndex = 7
        Me.TEIKA.ThousandsSeparator = True
        Me.TEIKA.Value = 0.0R
        '
        'KAKERITU
        '
        Me.KAKERITU.DecimalPlaces = 2
        Me.KAKERITU.HighlightText = True
        Me.KAKERITU.InterceptArrowKeys = False
        Me.KAKERITU.Location = New System.Drawing.Point(583, 20)
        Me.KAKERITU.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.KAKERITU.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KAKERITU.Name = "KAKERITU"
        Me.KAKERITU.Selectable = False
        Me.KAKERITU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.KAKERITU.ShowSpinButtonInEditState = False
        Me.KAKERITU.Size = New System.Drawing.Size(69, 20)
        CellStyle34.BackColor = System.Drawing.SystemColors.Window
        Border55.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border55.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border55.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border55.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle34.Border = Border55
        CellStyle34.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle34.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle34.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.KAKERITU.Style = CellStyle34
        Me.KAKERITU.TabIndex = 0
        Me.KAKERITU.Value = 0.0R
        '
        'DKEI
        '
        Me.DKEI.HighlightText = True
        Me.DKEI.InterceptArrowKeys = False
        Me.DKEI.Location = New System.Drawing.Point(652, 20)
        Me.DKEI.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.DKEI.Minimum = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.DKEI.Name = "DKEI"
        Me.DKEI.Selectable = False
        Me.DKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.DKEI.ShowSpinButtonInEditState = False
        Me.DKEI.Size = New System.Drawing.Size(96, 20)
        CellStyle35.BackColor = System.Drawing.SystemColors.Window
        Border56.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border56.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border56.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border56.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle35.Border = Border56
        CellStyle35.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle35.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle35.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.DKEI.Style = CellStyle35
        Me.DKEI.TabIndex = 0
        Me.DKEI.ThousandsSeparator = True
        Me.DKEI.Value = 0.0R
        '
        'UKEI
        '
        Me.UKEI.HighlightText = True
        Me.UKEI.InterceptArrowKeys = False
        Me.UKEI.Location = New System.Drawing.Point(748, 20)
        Me.UKEI.Maximum = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.UKEI.Minimum = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.UKEI.Name = "UKEI"
        Me.UKEI.Selectable = False
        Me.UKEI.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.UKEI.ShowSpinButtonInEditState = False
        Me.UKEI.Size = New System.Drawing.Size(96, 20)
        CellStyle36.BackColor = System.Drawing.SystemColors.Window
        Border57.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border57.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border57.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border57.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle36.Border = Border57
        CellStyle36.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle36.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle36.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.UKEI.Style = CellStyle36
        Me.UKEI.TabIndex = 0
        Me.UKEI.ThousandsSeparator = True
        Me.UKEI.Value = 0.0R
        '
        'KISETU
        '
        Me.KISETU.HighlightText = True
        Me.KISETU.InterceptArrowKeys = False
        Me.KISETU.Location = New System.Drawing.Point(844, 20)
        Me.KISETU.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.KISETU.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KISETU.Name = "KISETU"
        Me.KISETU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.KISETU.ShowSpinButtonInEditState = False
        Me.KISETU.Size = New System.Drawing.Size(46, 20)
        CellStyle37.BackColor = System.Drawing.SystemColors.Window
        Border58.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border58.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border58.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border58.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle37.Border = Border58
        CellStyle37.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle37.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle37.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle37.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.KISETU.Style = CellStyle37
        Me.KISETU.TabIndex = 12
        Me.KISETU.Value = 0.0R
        '
        'TAG
        '
        Me.TAG.Enabled = False
        Me.TAG.HighlightText = True
        Me.TAG.InterceptArrowKeys = False
        Me.TAG.Location = New System.Drawing.Point(890, 20)
        Me.TAG.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.TAG.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TAG.Name = "TAG"
        Me.TAG.Selectable = False
        Me.TAG.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.TAG.ShowSpinButtonInEditState = False
        Me.TAG.Size = New System.Drawing.Size(52, 20)
        CellStyle38.BackColor = System.Drawing.SystemColors.Window
        Border59.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border59.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border59.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border59.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle38.Border = Border59
        CellStyle38.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle38.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle38.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle38.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.TAG.Style = CellStyle38
        Me.TAG.TabIndex = 13
        Me.TAG.Value = 0.0R
        '
        'MAISU
        '
        Me.MAISU.Enabled = False
        Me.MAISU.HighlightText = True
        Me.MAISU.InterceptArrowKeys = False
        Me.MAISU.Location = New System.Drawing.Point(942, 20)
        Me.MAISU.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.MAISU.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MAISU.Name = "MAISU"
        Me.MAISU.Selectable = False
        Me.MAISU.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.ShowForCurrentCell
        Me.MAISU.ShowSpinButtonInEditState = False
        Me.MAISU.Size = New System.Drawing.Size(49, 20)
        CellStyle39.BackColor = System.Drawing.SystemColors.Window
        Border60.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border60.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border60.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border60.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle39.Border = Border60
        CellStyle39.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle39.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle39.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle39.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.MAISU.Style = CellStyle39
        Me.MAISU.TabIndex = 14
        Me.MAISU.ThousandsSeparator = True
        Me.MAISU.Value = 0.0R
        '
        'RowHeaderCell1
        '
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.ShowIndicator = False
        Me.RowHeaderCell1.Size = New System.Drawing.Size(30, 40)
        CellStyle40.BackColor = System.Drawing.SystemColors.Control
        CellStyle40.Border = Border61
        CellStyle40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle40.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle40.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle40.TextAngle = 0.0!
        CellStyle40.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle40.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.TextBeforeImage
        CellStyle40.TextIndent = 0
        CellStyle40.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.False
        Me.RowHeaderCell1.Style = CellStyle40
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        '
        'COLOR
        '
        Me.COLOR.HighlightText = True
        Me.COLOR.Location = New System.Drawing.Point(303, 0)
        Me.COLOR.Name = "COLOR"
        Me.COLOR.Size = New System.Drawing.Size(140, 20)
        CellStyle41.BackColor = System.Drawing.SystemColors.Window
        Border62.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border62.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border62.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border62.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle41.Border = Border62
        CellStyle41.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle41.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle41.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle41.SelectionForeColor = System.Drawing.Color.Black
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle41.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.COLOR.Style = CellStyle41
        Me.COLOR.TabIndex = 5
        '
        'SIZE
        '
        Me.SIZE.HighlightText = True
        Me.SIZE.Location = New System.Drawing.Point(443, 0)
        Me.SIZE.Name = "SIZE"
        Me.SIZE.Size = New System.Drawing.Size(140, 20)
        CellStyle42.BackColor = System.Drawing.SystemColors.Window
        Border63.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border63.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border63.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border63.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle42.Border = Border63
        CellStyle42.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle42.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle42.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle42.SelectionForeColor = System.Drawing.Color.Black
        CellStyle42.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle42.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        Me.SIZE.Style = CellStyle42
        Me.SIZE.TabIndex = 6
        '
        'Template_MT0322
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 84
        Me.Width = 991

    End Sub

    Friend WithEvents JAN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents HINBAN As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents KOSU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKIN As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKINS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents chkDelete As GrapeCity.Win.MultiRow.CheckBoxCell
    Friend WithEvents CM As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents MAKER As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents BUMON As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents JAN_NM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TEIKA As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents KAKERITU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents DKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents UKEI As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents KISETU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents TAG As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents MAISU As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell14 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell15 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell16 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell17 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell18 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell19 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell20 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell21 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents COLOR As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents SIZE As GrapeCity.Win.MultiRow.TextBoxCell
End Class
