<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Color_Table_Builder
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Publish = New System.Windows.Forms.Button()
        Me.ColorTypes = New System.Windows.Forms.ComboBox()
        Me.Value = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.B = New System.Windows.Forms.NumericUpDown()
        Me.A = New System.Windows.Forms.NumericUpDown()
        Me.G = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.R = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RGBA = New System.Windows.Forms.GroupBox()
        Me.RGBA_Cursor = New System.Windows.Forms.Button()
        Me.RGBA_preview = New System.Windows.Forms.Panel()
        Me.RGBA2 = New System.Windows.Forms.GroupBox()
        Me.RGBA2_Cursor = New System.Windows.Forms.Button()
        Me.RGBA2_preview = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.R2 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.G2 = New System.Windows.Forms.NumericUpDown()
        Me.A2 = New System.Windows.Forms.NumericUpDown()
        Me.B2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RF_Value = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColorType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RGBA_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RGBA2_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Add = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RGBA_timer = New System.Windows.Forms.Timer(Me.components)
        Me.RGBA2_timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Value, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RGBA.SuspendLayout()
        Me.RGBA2.SuspendLayout()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(614, 435)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(144, 30)
        Me.Cancel.TabIndex = 5
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Publish
        '
        Me.Publish.Location = New System.Drawing.Point(464, 435)
        Me.Publish.Name = "Publish"
        Me.Publish.Size = New System.Drawing.Size(144, 30)
        Me.Publish.TabIndex = 4
        Me.Publish.Text = "Next"
        Me.Publish.UseVisualStyleBackColor = True
        '
        'ColorTypes
        '
        Me.ColorTypes.FormattingEnabled = True
        Me.ColorTypes.Items.AddRange(New Object() {"Color", "Color4", "SolidColor", "SolidColor4"})
        Me.ColorTypes.Location = New System.Drawing.Point(9, 43)
        Me.ColorTypes.Name = "ColorTypes"
        Me.ColorTypes.Size = New System.Drawing.Size(109, 26)
        Me.ColorTypes.TabIndex = 8
        '
        'Value
        '
        Me.Value.Location = New System.Drawing.Point(124, 43)
        Me.Value.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Value.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.Value.Name = "Value"
        Me.Value.Size = New System.Drawing.Size(56, 26)
        Me.Value.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 18)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Color Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(132, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 18)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Value:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(71, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 18)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Green:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(136, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Blue:"
        '
        'B
        '
        Me.B.Location = New System.Drawing.Point(139, 43)
        Me.B.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(59, 26)
        Me.B.TabIndex = 11
        Me.B.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'A
        '
        Me.A.Location = New System.Drawing.Point(204, 43)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(59, 26)
        Me.A.TabIndex = 17
        Me.A.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'G
        '
        Me.G.Location = New System.Drawing.Point(74, 43)
        Me.G.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(59, 26)
        Me.G.TabIndex = 10
        Me.G.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(201, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 18)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Alpha:"
        '
        'R
        '
        Me.R.Location = New System.Drawing.Point(9, 43)
        Me.R.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(59, 26)
        Me.R.TabIndex = 9
        Me.R.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 18)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Red:"
        '
        'RGBA
        '
        Me.RGBA.Controls.Add(Me.RGBA_Cursor)
        Me.RGBA.Controls.Add(Me.RGBA_preview)
        Me.RGBA.Controls.Add(Me.Label4)
        Me.RGBA.Controls.Add(Me.R)
        Me.RGBA.Controls.Add(Me.Label7)
        Me.RGBA.Controls.Add(Me.G)
        Me.RGBA.Controls.Add(Me.A)
        Me.RGBA.Controls.Add(Me.B)
        Me.RGBA.Controls.Add(Me.Label6)
        Me.RGBA.Controls.Add(Me.Label5)
        Me.RGBA.Location = New System.Drawing.Point(204, 27)
        Me.RGBA.Name = "RGBA"
        Me.RGBA.Size = New System.Drawing.Size(274, 106)
        Me.RGBA.TabIndex = 19
        Me.RGBA.TabStop = False
        Me.RGBA.Text = "RGBA"
        '
        'RGBA_Cursor
        '
        Me.RGBA_Cursor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RGBA_Cursor.Location = New System.Drawing.Point(140, 76)
        Me.RGBA_Cursor.Name = "RGBA_Cursor"
        Me.RGBA_Cursor.Size = New System.Drawing.Size(123, 23)
        Me.RGBA_Cursor.TabIndex = 23
        Me.RGBA_Cursor.Text = "Get from Cursor"
        Me.RGBA_Cursor.UseVisualStyleBackColor = True
        '
        'RGBA_preview
        '
        Me.RGBA_preview.Location = New System.Drawing.Point(9, 75)
        Me.RGBA_preview.Name = "RGBA_preview"
        Me.RGBA_preview.Size = New System.Drawing.Size(124, 25)
        Me.RGBA_preview.TabIndex = 22
        '
        'RGBA2
        '
        Me.RGBA2.Controls.Add(Me.RGBA2_Cursor)
        Me.RGBA2.Controls.Add(Me.RGBA2_preview)
        Me.RGBA2.Controls.Add(Me.Label8)
        Me.RGBA2.Controls.Add(Me.R2)
        Me.RGBA2.Controls.Add(Me.Label9)
        Me.RGBA2.Controls.Add(Me.G2)
        Me.RGBA2.Controls.Add(Me.A2)
        Me.RGBA2.Controls.Add(Me.B2)
        Me.RGBA2.Controls.Add(Me.Label10)
        Me.RGBA2.Controls.Add(Me.Label11)
        Me.RGBA2.Location = New System.Drawing.Point(484, 27)
        Me.RGBA2.Name = "RGBA2"
        Me.RGBA2.Size = New System.Drawing.Size(274, 106)
        Me.RGBA2.TabIndex = 20
        Me.RGBA2.TabStop = False
        Me.RGBA2.Text = "RGBA2 (Optional)"
        '
        'RGBA2_Cursor
        '
        Me.RGBA2_Cursor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RGBA2_Cursor.Location = New System.Drawing.Point(140, 76)
        Me.RGBA2_Cursor.Name = "RGBA2_Cursor"
        Me.RGBA2_Cursor.Size = New System.Drawing.Size(123, 23)
        Me.RGBA2_Cursor.TabIndex = 24
        Me.RGBA2_Cursor.Text = "Get from Cursor"
        Me.RGBA2_Cursor.UseVisualStyleBackColor = True
        '
        'RGBA2_preview
        '
        Me.RGBA2_preview.Location = New System.Drawing.Point(9, 75)
        Me.RGBA2_preview.Name = "RGBA2_preview"
        Me.RGBA2_preview.Size = New System.Drawing.Size(124, 25)
        Me.RGBA2_preview.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Red:"
        '
        'R2
        '
        Me.R2.Location = New System.Drawing.Point(9, 43)
        Me.R2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(59, 26)
        Me.R2.TabIndex = 9
        Me.R2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(201, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 18)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Alpha:"
        '
        'G2
        '
        Me.G2.Location = New System.Drawing.Point(74, 43)
        Me.G2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(59, 26)
        Me.G2.TabIndex = 10
        Me.G2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'A2
        '
        Me.A2.Location = New System.Drawing.Point(204, 43)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(59, 26)
        Me.A2.TabIndex = 17
        Me.A2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'B2
        '
        Me.B2.Location = New System.Drawing.Point(139, 43)
        Me.B2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(59, 26)
        Me.B2.TabIndex = 11
        Me.B2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(136, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 18)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Blue:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(71, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 18)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Green:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RF_Value)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ColorTypes)
        Me.GroupBox1.Controls.Add(Me.Value)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(186, 106)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        '
        'RF_Value
        '
        Me.RF_Value.AutoSize = True
        Me.RF_Value.Location = New System.Drawing.Point(9, 75)
        Me.RF_Value.Name = "RF_Value"
        Me.RF_Value.Size = New System.Drawing.Size(102, 22)
        Me.RF_Value.TabIndex = 14
        Me.RF_Value.Text = "Is RF Value"
        Me.RF_Value.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColorType, Me.ProductValue, Me.RGBA_, Me.RGBA2_})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 175)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(746, 254)
        Me.DataGridView1.TabIndex = 22
        '
        'ColorType
        '
        Me.ColorType.HeaderText = "Color Type"
        Me.ColorType.Name = "ColorType"
        Me.ColorType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColorType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ProductValue
        '
        Me.ProductValue.HeaderText = "Product Value"
        Me.ProductValue.Name = "ProductValue"
        '
        'RGBA_
        '
        Me.RGBA_.HeaderText = "RGBA"
        Me.RGBA_.Name = "RGBA_"
        '
        'RGBA2_
        '
        Me.RGBA2_.HeaderText = "RGBA2"
        Me.RGBA2_.Name = "RGBA2_"
        '
        'Add
        '
        Me.Add.Location = New System.Drawing.Point(614, 139)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(144, 30)
        Me.Add.TabIndex = 23
        Me.Add.Text = "Add Line"
        Me.Add.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(770, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RGBA_timer
        '
        Me.RGBA_timer.Interval = 2000
        '
        'RGBA2_timer
        '
        Me.RGBA2_timer.Interval = 2000
        '
        'Color_Table_Builder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 477)
        Me.Controls.Add(Me.Add)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RGBA2)
        Me.Controls.Add(Me.RGBA)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Publish)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Color_Table_Builder"
        Me.Text = "Example Studio: Color Table Creator for PRIVILIN"
        CType(Me.Value, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RGBA.ResumeLayout(False)
        Me.RGBA.PerformLayout()
        Me.RGBA2.ResumeLayout(False)
        Me.RGBA2.PerformLayout()
        CType(Me.R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.G2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents Publish As System.Windows.Forms.Button
    Friend WithEvents ColorTypes As System.Windows.Forms.ComboBox
    Friend WithEvents Value As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents B As System.Windows.Forms.NumericUpDown
    Friend WithEvents A As System.Windows.Forms.NumericUpDown
    Friend WithEvents G As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents R As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RGBA As System.Windows.Forms.GroupBox
    Friend WithEvents RGBA2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents R2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents G2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents A2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents B2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RGBA_preview As System.Windows.Forms.Panel
    Friend WithEvents RGBA2_preview As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents ColorType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RGBA_ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RGBA2_ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RF_Value As System.Windows.Forms.CheckBox
    Friend WithEvents RGBA_Cursor As System.Windows.Forms.Button
    Friend WithEvents RGBA2_Cursor As System.Windows.Forms.Button
    Friend WithEvents RGBA_timer As System.Windows.Forms.Timer
    Friend WithEvents RGBA2_timer As System.Windows.Forms.Timer
End Class
