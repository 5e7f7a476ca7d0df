<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customerOrderForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.EnterButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.priceTextbox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.quantityTextbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.subtotalLabel = New System.Windows.Forms.Label()
        Me.extendedPriceLabel = New System.Windows.Forms.Label()
        Me.myErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.exitButton = New System.Windows.Forms.Button()
        Me.seeTotalButton = New System.Windows.Forms.Button()
        Me.shippingGroupBox = New System.Windows.Forms.GroupBox()
        Me.FedExRadioButton = New System.Windows.Forms.RadioButton()
        Me.USPORadioButton = New System.Windows.Forms.RadioButton()
        Me.UPSRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.shippingLabel = New System.Windows.Forms.Label()
        Me.taxLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.orderTotalLabel = New System.Windows.Forms.Label()
        Me.arResidentCheckBox = New System.Windows.Forms.CheckBox()
        CType(Me.myErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shippingGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'EnterButton
        '
        Me.EnterButton.Location = New System.Drawing.Point(12, 161)
        Me.EnterButton.Name = "EnterButton"
        Me.EnterButton.Size = New System.Drawing.Size(75, 23)
        Me.EnterButton.TabIndex = 4
        Me.EnterButton.Text = "&Enter"
        Me.EnterButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Price:"
        '
        'priceTextbox
        '
        Me.priceTextbox.Location = New System.Drawing.Point(49, 8)
        Me.priceTextbox.Name = "priceTextbox"
        Me.priceTextbox.Size = New System.Drawing.Size(46, 20)
        Me.priceTextbox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(201, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Extended price:"
        '
        'quantityTextbox
        '
        Me.quantityTextbox.Location = New System.Drawing.Point(156, 8)
        Me.quantityTextbox.Name = "quantityTextbox"
        Me.quantityTextbox.Size = New System.Drawing.Size(39, 20)
        Me.quantityTextbox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(101, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Quantity:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(201, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Subtotal:"
        '
        'subtotalLabel
        '
        Me.subtotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subtotalLabel.Location = New System.Drawing.Point(288, 37)
        Me.subtotalLabel.Name = "subtotalLabel"
        Me.subtotalLabel.Size = New System.Drawing.Size(63, 21)
        Me.subtotalLabel.TabIndex = 10
        '
        'extendedPriceLabel
        '
        Me.extendedPriceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.extendedPriceLabel.Location = New System.Drawing.Point(288, 8)
        Me.extendedPriceLabel.Name = "extendedPriceLabel"
        Me.extendedPriceLabel.Size = New System.Drawing.Size(63, 21)
        Me.extendedPriceLabel.TabIndex = 9
        '
        'myErrorProvider
        '
        Me.myErrorProvider.ContainerControl = Me
        '
        'exitButton
        '
        Me.exitButton.Location = New System.Drawing.Point(175, 161)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(75, 23)
        Me.exitButton.TabIndex = 6
        Me.exitButton.Text = "E&xit"
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'seeTotalButton
        '
        Me.seeTotalButton.Location = New System.Drawing.Point(93, 161)
        Me.seeTotalButton.Name = "seeTotalButton"
        Me.seeTotalButton.Size = New System.Drawing.Size(75, 23)
        Me.seeTotalButton.TabIndex = 5
        Me.seeTotalButton.Text = "&See Total"
        Me.seeTotalButton.UseVisualStyleBackColor = True
        '
        'shippingGroupBox
        '
        Me.shippingGroupBox.Controls.Add(Me.FedExRadioButton)
        Me.shippingGroupBox.Controls.Add(Me.USPORadioButton)
        Me.shippingGroupBox.Controls.Add(Me.UPSRadioButton)
        Me.shippingGroupBox.ForeColor = System.Drawing.Color.Black
        Me.shippingGroupBox.Location = New System.Drawing.Point(12, 41)
        Me.shippingGroupBox.Name = "shippingGroupBox"
        Me.shippingGroupBox.Size = New System.Drawing.Size(168, 90)
        Me.shippingGroupBox.TabIndex = 11
        Me.shippingGroupBox.TabStop = False
        Me.shippingGroupBox.Text = "Select shipping method:"
        '
        'FedExRadioButton
        '
        Me.FedExRadioButton.AutoSize = True
        Me.FedExRadioButton.Location = New System.Drawing.Point(6, 65)
        Me.FedExRadioButton.Name = "FedExRadioButton"
        Me.FedExRadioButton.Size = New System.Drawing.Size(55, 17)
        Me.FedExRadioButton.TabIndex = 2
        Me.FedExRadioButton.TabStop = True
        Me.FedExRadioButton.Text = "&FedEx"
        Me.FedExRadioButton.UseVisualStyleBackColor = True
        '
        'USPORadioButton
        '
        Me.USPORadioButton.AutoSize = True
        Me.USPORadioButton.Location = New System.Drawing.Point(6, 42)
        Me.USPORadioButton.Name = "USPORadioButton"
        Me.USPORadioButton.Size = New System.Drawing.Size(55, 17)
        Me.USPORadioButton.TabIndex = 1
        Me.USPORadioButton.TabStop = True
        Me.USPORadioButton.Text = "&USPO"
        Me.USPORadioButton.UseVisualStyleBackColor = True
        '
        'UPSRadioButton
        '
        Me.UPSRadioButton.AutoSize = True
        Me.UPSRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.UPSRadioButton.Name = "UPSRadioButton"
        Me.UPSRadioButton.Size = New System.Drawing.Size(47, 17)
        Me.UPSRadioButton.TabIndex = 0
        Me.UPSRadioButton.TabStop = True
        Me.UPSRadioButton.Text = "UP&S"
        Me.UPSRadioButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(201, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Shipping:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(201, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Tax:"
        '
        'shippingLabel
        '
        Me.shippingLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shippingLabel.Location = New System.Drawing.Point(288, 64)
        Me.shippingLabel.Name = "shippingLabel"
        Me.shippingLabel.Size = New System.Drawing.Size(63, 21)
        Me.shippingLabel.TabIndex = 13
        '
        'taxLabel
        '
        Me.taxLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.taxLabel.Location = New System.Drawing.Point(288, 91)
        Me.taxLabel.Name = "taxLabel"
        Me.taxLabel.Size = New System.Drawing.Size(63, 21)
        Me.taxLabel.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(201, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Order total:"
        '
        'orderTotalLabel
        '
        Me.orderTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.orderTotalLabel.Location = New System.Drawing.Point(288, 118)
        Me.orderTotalLabel.Name = "orderTotalLabel"
        Me.orderTotalLabel.Size = New System.Drawing.Size(63, 21)
        Me.orderTotalLabel.TabIndex = 16
        '
        'arResidentCheckBox
        '
        Me.arResidentCheckBox.AutoSize = True
        Me.arResidentCheckBox.Location = New System.Drawing.Point(18, 137)
        Me.arResidentCheckBox.Name = "arResidentCheckBox"
        Me.arResidentCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.arResidentCheckBox.TabIndex = 17
        Me.arResidentCheckBox.Text = "Arkansas resident"
        Me.arResidentCheckBox.UseVisualStyleBackColor = True
        '
        'customerOrderForm
        '
        Me.AcceptButton = Me.EnterButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(363, 194)
        Me.Controls.Add(Me.arResidentCheckBox)
        Me.Controls.Add(Me.orderTotalLabel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.taxLabel)
        Me.Controls.Add(Me.shippingLabel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.shippingGroupBox)
        Me.Controls.Add(Me.seeTotalButton)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.extendedPriceLabel)
        Me.Controls.Add(Me.subtotalLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.quantityTextbox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.priceTextbox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EnterButton)
        Me.Name = "customerOrderForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Order"
        CType(Me.myErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shippingGroupBox.ResumeLayout(False)
        Me.shippingGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EnterButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents priceTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents quantityTextbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents subtotalLabel As System.Windows.Forms.Label
    Friend WithEvents extendedPriceLabel As System.Windows.Forms.Label
    Friend WithEvents myErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents seeTotalButton As System.Windows.Forms.Button
    Friend WithEvents shippingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FedExRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USPORadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents UPSRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents arResidentCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents orderTotalLabel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents taxLabel As System.Windows.Forms.Label
    Friend WithEvents shippingLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
