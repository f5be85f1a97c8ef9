<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown_cena = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_plus5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_minus5 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown_minus25 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown_plus25 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDown_plus75 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown_plus10 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown_minus75 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown_minus10 = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumericUpDown_cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_plus5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_minus5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_minus25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_plus25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_plus75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_plus10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_minus75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_minus10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown_cena
        '
        Me.NumericUpDown_cena.DecimalPlaces = 5
        Me.NumericUpDown_cena.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_cena.Location = New System.Drawing.Point(101, 138)
        Me.NumericUpDown_cena.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_cena.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_cena.Name = "NumericUpDown_cena"
        Me.NumericUpDown_cena.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_cena.TabIndex = 0
        '
        'NumericUpDown_plus5
        '
        Me.NumericUpDown_plus5.DecimalPlaces = 5
        Me.NumericUpDown_plus5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_plus5.Location = New System.Drawing.Point(228, 73)
        Me.NumericUpDown_plus5.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_plus5.Maximum = New Decimal(New Integer() {1010, 0, 0, 0})
        Me.NumericUpDown_plus5.Name = "NumericUpDown_plus5"
        Me.NumericUpDown_plus5.ReadOnly = True
        Me.NumericUpDown_plus5.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_plus5.TabIndex = 3
        '
        'NumericUpDown_minus5
        '
        Me.NumericUpDown_minus5.DecimalPlaces = 5
        Me.NumericUpDown_minus5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_minus5.Location = New System.Drawing.Point(228, 202)
        Me.NumericUpDown_minus5.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_minus5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_minus5.Name = "NumericUpDown_minus5"
        Me.NumericUpDown_minus5.ReadOnly = True
        Me.NumericUpDown_minus5.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_minus5.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(176, 75)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "50%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(171, 204)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "-50%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 140)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Open price:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(171, 172)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "-25%"
        '
        'NumericUpDown_minus25
        '
        Me.NumericUpDown_minus25.DecimalPlaces = 5
        Me.NumericUpDown_minus25.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_minus25.Location = New System.Drawing.Point(228, 170)
        Me.NumericUpDown_minus25.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_minus25.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_minus25.Name = "NumericUpDown_minus25"
        Me.NumericUpDown_minus25.ReadOnly = True
        Me.NumericUpDown_minus25.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_minus25.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(176, 107)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 17)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "25%"
        '
        'NumericUpDown_plus25
        '
        Me.NumericUpDown_plus25.DecimalPlaces = 5
        Me.NumericUpDown_plus25.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_plus25.Location = New System.Drawing.Point(228, 105)
        Me.NumericUpDown_plus25.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_plus25.Maximum = New Decimal(New Integer() {1010, 0, 0, 0})
        Me.NumericUpDown_plus25.Name = "NumericUpDown_plus25"
        Me.NumericUpDown_plus25.ReadOnly = True
        Me.NumericUpDown_plus25.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_plus25.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(176, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "75%"
        '
        'NumericUpDown_plus75
        '
        Me.NumericUpDown_plus75.DecimalPlaces = 5
        Me.NumericUpDown_plus75.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_plus75.Location = New System.Drawing.Point(228, 43)
        Me.NumericUpDown_plus75.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_plus75.Maximum = New Decimal(New Integer() {1010, 0, 0, 0})
        Me.NumericUpDown_plus75.Name = "NumericUpDown_plus75"
        Me.NumericUpDown_plus75.ReadOnly = True
        Me.NumericUpDown_plus75.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_plus75.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(168, 15)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 17)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "100%"
        '
        'NumericUpDown_plus10
        '
        Me.NumericUpDown_plus10.DecimalPlaces = 5
        Me.NumericUpDown_plus10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_plus10.Location = New System.Drawing.Point(228, 13)
        Me.NumericUpDown_plus10.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_plus10.Maximum = New Decimal(New Integer() {1010, 0, 0, 0})
        Me.NumericUpDown_plus10.Name = "NumericUpDown_plus10"
        Me.NumericUpDown_plus10.ReadOnly = True
        Me.NumericUpDown_plus10.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_plus10.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(171, 234)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "-75%"
        '
        'NumericUpDown_minus75
        '
        Me.NumericUpDown_minus75.DecimalPlaces = 5
        Me.NumericUpDown_minus75.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_minus75.Location = New System.Drawing.Point(228, 232)
        Me.NumericUpDown_minus75.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_minus75.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_minus75.Name = "NumericUpDown_minus75"
        Me.NumericUpDown_minus75.ReadOnly = True
        Me.NumericUpDown_minus75.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_minus75.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(163, 266)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "-100%"
        '
        'NumericUpDown_minus10
        '
        Me.NumericUpDown_minus10.DecimalPlaces = 5
        Me.NumericUpDown_minus10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown_minus10.Location = New System.Drawing.Point(228, 264)
        Me.NumericUpDown_minus10.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown_minus10.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_minus10.Name = "NumericUpDown_minus10"
        Me.NumericUpDown_minus10.ReadOnly = True
        Me.NumericUpDown_minus10.Size = New System.Drawing.Size(127, 22)
        Me.NumericUpDown_minus10.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 297)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.NumericUpDown_minus75)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NumericUpDown_minus10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NumericUpDown_plus10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumericUpDown_plus75)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NumericUpDown_plus25)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumericUpDown_minus25)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown_minus5)
        Me.Controls.Add(Me.NumericUpDown_plus5)
        Me.Controls.Add(Me.NumericUpDown_cena)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "ForexPercentage"
        Me.TopMost = True
        CType(Me.NumericUpDown_cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_plus5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_minus5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_minus25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_plus25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_plus75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_plus10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_minus75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_minus10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NumericUpDown_cena As NumericUpDown
    Friend WithEvents NumericUpDown_plus5 As NumericUpDown
    Friend WithEvents NumericUpDown_minus5 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericUpDown_minus25 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents NumericUpDown_plus25 As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents NumericUpDown_plus75 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents NumericUpDown_plus10 As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericUpDown_minus75 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents NumericUpDown_minus10 As NumericUpDown
End Class
