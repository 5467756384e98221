<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShoppingMemoForm
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ItemPriceNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RegistButton As System.Windows.Forms.Button
    Friend WithEvents ItemNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShoppingItemListView As System.Windows.Forms.ListView
    Friend WithEvents EstimatedCostNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents EstimatedCostLabel As System.Windows.Forms.Label
    Friend WithEvents IsSurplusFieldLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalFieldLabel As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.ItemPriceNumericUpDown = New System.Windows.Forms.NumericUpDown
		Me.RegistButton = New System.Windows.Forms.Button
		Me.ItemNameTextBox = New System.Windows.Forms.TextBox
		Me.ShoppingItemListView = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.EstimatedCostNumericUpDown = New System.Windows.Forms.NumericUpDown
		Me.TitleLabel = New System.Windows.Forms.Label
		Me.EstimatedCostLabel = New System.Windows.Forms.Label
		Me.IsSurplusFieldLabel = New System.Windows.Forms.Label
		Me.TotalLabel = New System.Windows.Forms.Label
		Me.TotalFieldLabel = New System.Windows.Forms.Label
		CType(Me.ItemPriceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EstimatedCostNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ItemPriceNumericUpDown
		'
		Me.ItemPriceNumericUpDown.Location = New System.Drawing.Point(220, 239)
		Me.ItemPriceNumericUpDown.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
		Me.ItemPriceNumericUpDown.Name = "ItemPriceNumericUpDown"
		Me.ItemPriceNumericUpDown.Size = New System.Drawing.Size(84, 19)
		Me.ItemPriceNumericUpDown.TabIndex = 22
		Me.ItemPriceNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RegistButton
		'
		Me.RegistButton.Location = New System.Drawing.Point(316, 239)
		Me.RegistButton.Name = "RegistButton"
		Me.RegistButton.Size = New System.Drawing.Size(72, 20)
		Me.RegistButton.TabIndex = 21
		Me.RegistButton.Text = "登録(&R)"
		'
		'ItemNameTextBox
		'
		Me.ItemNameTextBox.Location = New System.Drawing.Point(28, 239)
		Me.ItemNameTextBox.Name = "ItemNameTextBox"
		Me.ItemNameTextBox.Size = New System.Drawing.Size(176, 19)
		Me.ItemNameTextBox.TabIndex = 20
		Me.ItemNameTextBox.Text = ""
		'
		'ShoppingItemListView
		'
		Me.ShoppingItemListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
		Me.ShoppingItemListView.Location = New System.Drawing.Point(28, 79)
		Me.ShoppingItemListView.Name = "ShoppingItemListView"
		Me.ShoppingItemListView.Size = New System.Drawing.Size(360, 148)
		Me.ShoppingItemListView.TabIndex = 19
		Me.ShoppingItemListView.View = System.Windows.Forms.View.Details
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = "品目名"
		Me.ColumnHeader1.Width = 250
		'
		'ColumnHeader2
		'
		Me.ColumnHeader2.Text = "金額"
		Me.ColumnHeader2.Width = 80
		'
		'EstimatedCostNumericUpDown
		'
		Me.EstimatedCostNumericUpDown.Location = New System.Drawing.Point(272, 23)
		Me.EstimatedCostNumericUpDown.Maximum = New Decimal(New Integer() {1215752192, 23, 0, 0})
		Me.EstimatedCostNumericUpDown.Name = "EstimatedCostNumericUpDown"
		Me.EstimatedCostNumericUpDown.Size = New System.Drawing.Size(84, 19)
		Me.EstimatedCostNumericUpDown.TabIndex = 18
		Me.EstimatedCostNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TitleLabel
		'
		Me.TitleLabel.AutoSize = True
		Me.TitleLabel.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TitleLabel.Location = New System.Drawing.Point(24, 19)
		Me.TitleLabel.Name = "TitleLabel"
		Me.TitleLabel.Size = New System.Drawing.Size(90, 22)
		Me.TitleLabel.TabIndex = 14
		Me.TitleLabel.Text = "買い物メモ"
		'
		'EstimatedCostLabel
		'
		Me.EstimatedCostLabel.AutoSize = True
		Me.EstimatedCostLabel.Location = New System.Drawing.Point(228, 27)
		Me.EstimatedCostLabel.Name = "EstimatedCostLabel"
		Me.EstimatedCostLabel.Size = New System.Drawing.Size(35, 15)
		Me.EstimatedCostLabel.TabIndex = 13
		Me.EstimatedCostLabel.Text = "予算："
		'
		'IsSurplusFieldLabel
		'
		Me.IsSurplusFieldLabel.AutoSize = True
		Me.IsSurplusFieldLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.IsSurplusFieldLabel.ForeColor = System.Drawing.Color.Red
		Me.IsSurplusFieldLabel.Location = New System.Drawing.Point(360, 23)
		Me.IsSurplusFieldLabel.Name = "IsSurplusFieldLabel"
		Me.IsSurplusFieldLabel.Size = New System.Drawing.Size(23, 19)
		Me.IsSurplusFieldLabel.TabIndex = 15
		Me.IsSurplusFieldLabel.Text = "×"
		Me.IsSurplusFieldLabel.Visible = False
		'
		'TotalLabel
		'
		Me.TotalLabel.AutoSize = True
		Me.TotalLabel.Location = New System.Drawing.Point(228, 55)
		Me.TotalLabel.Name = "TotalLabel"
		Me.TotalLabel.Size = New System.Drawing.Size(35, 15)
		Me.TotalLabel.TabIndex = 17
		Me.TotalLabel.Text = "合計："
		'
		'TotalFieldLabel
		'
		Me.TotalFieldLabel.Location = New System.Drawing.Point(276, 55)
		Me.TotalFieldLabel.Name = "TotalFieldLabel"
		Me.TotalFieldLabel.Size = New System.Drawing.Size(84, 16)
		Me.TotalFieldLabel.TabIndex = 16
		Me.TotalFieldLabel.Text = "0"
		Me.TotalFieldLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'ShoppingMemoForm
		'
		Me.AcceptButton = Me.RegistButton
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(416, 278)
		Me.Controls.Add(Me.ItemPriceNumericUpDown)
		Me.Controls.Add(Me.RegistButton)
		Me.Controls.Add(Me.ItemNameTextBox)
		Me.Controls.Add(Me.ShoppingItemListView)
		Me.Controls.Add(Me.EstimatedCostNumericUpDown)
		Me.Controls.Add(Me.TitleLabel)
		Me.Controls.Add(Me.EstimatedCostLabel)
		Me.Controls.Add(Me.IsSurplusFieldLabel)
		Me.Controls.Add(Me.TotalLabel)
		Me.Controls.Add(Me.TotalFieldLabel)
		Me.Name = "ShoppingMemoForm"
		Me.Text = "買い物メモ"
		CType(Me.ItemPriceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EstimatedCostNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
