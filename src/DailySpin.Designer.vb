<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DailySpin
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
        Me.lblResult = New System.Windows.Forms.Label()
        Me.spinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnSpin = New System.Windows.Forms.Button()
        Me.XcloseBtn = New System.Windows.Forms.Label()
        Me.wheelPanel = New System.Windows.Forms.Panel()
        Me.ExtraSpinLbl = New System.Windows.Forms.Label()
        Me.ExtraSpinChargePrg = New System.Windows.Forms.ProgressBar()
        Me.SpinLbl = New System.Windows.Forms.Label()
        Me.ChargeLbl = New System.Windows.Forms.Label()
        Me.SpinTitleLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.White
        Me.lblResult.Location = New System.Drawing.Point(393, 458)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(339, 27)
        Me.lblResult.TabIndex = 7
        Me.lblResult.Text = "Result"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblResult.Visible = False
        '
        'btnSpin
        '
        Me.btnSpin.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSpin.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSpin.FlatAppearance.BorderSize = 0
        Me.btnSpin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btnSpin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btnSpin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpin.Location = New System.Drawing.Point(151, 439)
        Me.btnSpin.Name = "btnSpin"
        Me.btnSpin.Size = New System.Drawing.Size(69, 23)
        Me.btnSpin.TabIndex = 8
        Me.btnSpin.Text = "SPIN"
        Me.btnSpin.UseVisualStyleBackColor = False
        Me.btnSpin.Visible = False
        '
        'XcloseBtn
        '
        Me.XcloseBtn.AutoSize = True
        Me.XcloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.XcloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XcloseBtn.ForeColor = System.Drawing.Color.Gray
        Me.XcloseBtn.Location = New System.Drawing.Point(177, 9)
        Me.XcloseBtn.Name = "XcloseBtn"
        Me.XcloseBtn.Size = New System.Drawing.Size(21, 20)
        Me.XcloseBtn.TabIndex = 10
        Me.XcloseBtn.Text = "X"
        Me.XcloseBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wheelPanel
        '
        Me.wheelPanel.BackgroundImage = My.Resources.Resources.SpinSkin3
        Me.wheelPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wheelPanel.Location = New System.Drawing.Point(0, 42)
        Me.wheelPanel.Name = "wheelPanel"
        Me.wheelPanel.Size = New System.Drawing.Size(372, 372)
        Me.wheelPanel.TabIndex = 9
        '
        'ExtraSpinLbl
        '
        Me.ExtraSpinLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExtraSpinLbl.Font = New System.Drawing.Font("Britannic Bold", 21.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraSpinLbl.ForeColor = System.Drawing.Color.OrangeRed
        Me.ExtraSpinLbl.Location = New System.Drawing.Point(281, 387)
        Me.ExtraSpinLbl.Name = "ExtraSpinLbl"
        Me.ExtraSpinLbl.Size = New System.Drawing.Size(68, 34)
        Me.ExtraSpinLbl.TabIndex = 11
        Me.ExtraSpinLbl.Text = "x9"
        Me.ExtraSpinLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExtraSpinChargePrg
        '
        Me.ExtraSpinChargePrg.BackColor = System.Drawing.Color.Black
        Me.ExtraSpinChargePrg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExtraSpinChargePrg.Location = New System.Drawing.Point(77, 426)
        Me.ExtraSpinChargePrg.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtraSpinChargePrg.Maximum = 10
        Me.ExtraSpinChargePrg.Name = "ExtraSpinChargePrg"
        Me.ExtraSpinChargePrg.Size = New System.Drawing.Size(214, 12)
        Me.ExtraSpinChargePrg.TabIndex = 0
        '
        'SpinLbl
        '
        Me.SpinLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.SpinLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpinLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinLbl.ForeColor = System.Drawing.Color.OrangeRed
        Me.SpinLbl.Location = New System.Drawing.Point(298, 418)
        Me.SpinLbl.Name = "SpinLbl"
        Me.SpinLbl.Size = New System.Drawing.Size(45, 14)
        Me.SpinLbl.TabIndex = 12
        Me.SpinLbl.Text = "Extra"
        '
        'ChargeLbl
        '
        Me.ChargeLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.ChargeLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChargeLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeLbl.ForeColor = System.Drawing.Color.OrangeRed
        Me.ChargeLbl.Location = New System.Drawing.Point(30, 418)
        Me.ChargeLbl.Name = "ChargeLbl"
        Me.ChargeLbl.Size = New System.Drawing.Size(47, 14)
        Me.ChargeLbl.TabIndex = 0
        Me.ChargeLbl.Text = "Charge"
        '
        'SpinTitleLbl
        '
        Me.SpinTitleLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpinTitleLbl.Font = New System.Drawing.Font("Britannic Bold", 21.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinTitleLbl.ForeColor = System.Drawing.Color.OrangeRed
        Me.SpinTitleLbl.Location = New System.Drawing.Point(16, 387)
        Me.SpinTitleLbl.Name = "SpinTitleLbl"
        Me.SpinTitleLbl.Size = New System.Drawing.Size(75, 34)
        Me.SpinTitleLbl.TabIndex = 14
        Me.SpinTitleLbl.Text = "Spin"
        Me.SpinTitleLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DailySpin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(372, 494)
        Me.Controls.Add(Me.ChargeLbl)
        Me.Controls.Add(Me.SpinTitleLbl)
        Me.Controls.Add(Me.SpinLbl)
        Me.Controls.Add(Me.ExtraSpinLbl)
        Me.Controls.Add(Me.ExtraSpinChargePrg)
        Me.Controls.Add(Me.XcloseBtn)
        Me.Controls.Add(Me.wheelPanel)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.btnSpin)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DailySpin"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DailySpin"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wheelPanel As System.Windows.Forms.Panel
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents spinTimer As System.Windows.Forms.Timer
    Friend WithEvents btnSpin As System.Windows.Forms.Button
    Friend WithEvents XcloseBtn As System.Windows.Forms.Label
    Friend WithEvents ExtraSpinLbl As System.Windows.Forms.Label
    Friend WithEvents ExtraSpinChargePrg As System.Windows.Forms.ProgressBar
    Friend WithEvents SpinLbl As System.Windows.Forms.Label
    Friend WithEvents ChargeLbl As System.Windows.Forms.Label
    Friend WithEvents SpinTitleLbl As System.Windows.Forms.Label
End Class
