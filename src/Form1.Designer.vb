<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SlideRedA = New System.Windows.Forms.TrackBar()
        Me.SlideBlueB = New System.Windows.Forms.TrackBar()
        Me.SlideBlueA = New System.Windows.Forms.TrackBar()
        Me.SlideGreenB = New System.Windows.Forms.TrackBar()
        Me.SlideGreenA = New System.Windows.Forms.TrackBar()
        Me.SlideRedB = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ColourOutput = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RedHex = New System.Windows.Forms.Label()
        Me.BlueHex = New System.Windows.Forms.Label()
        Me.GreenHex = New System.Windows.Forms.Label()
        Me.GreenDec = New System.Windows.Forms.Label()
        Me.BlueDec = New System.Windows.Forms.Label()
        Me.RedDec = New System.Windows.Forms.Label()
        CType(Me.SlideRedA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideBlueB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideBlueA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideGreenB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideGreenA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlideRedB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SlideRedA
        '
        Me.SlideRedA.Location = New System.Drawing.Point(17, 200)
        Me.SlideRedA.Maximum = 15
        Me.SlideRedA.Name = "SlideRedA"
        Me.SlideRedA.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideRedA.Size = New System.Drawing.Size(56, 256)
        Me.SlideRedA.TabIndex = 0
        '
        'SlideBlueB
        '
        Me.SlideBlueB.Location = New System.Drawing.Point(359, 200)
        Me.SlideBlueB.Maximum = 15
        Me.SlideBlueB.Name = "SlideBlueB"
        Me.SlideBlueB.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideBlueB.Size = New System.Drawing.Size(56, 256)
        Me.SlideBlueB.TabIndex = 1
        '
        'SlideBlueA
        '
        Me.SlideBlueA.Location = New System.Drawing.Point(297, 200)
        Me.SlideBlueA.Maximum = 15
        Me.SlideBlueA.Name = "SlideBlueA"
        Me.SlideBlueA.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideBlueA.Size = New System.Drawing.Size(56, 256)
        Me.SlideBlueA.TabIndex = 2
        '
        'SlideGreenB
        '
        Me.SlideGreenB.Location = New System.Drawing.Point(219, 200)
        Me.SlideGreenB.Maximum = 15
        Me.SlideGreenB.Name = "SlideGreenB"
        Me.SlideGreenB.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideGreenB.Size = New System.Drawing.Size(56, 256)
        Me.SlideGreenB.TabIndex = 3
        '
        'SlideGreenA
        '
        Me.SlideGreenA.Location = New System.Drawing.Point(157, 200)
        Me.SlideGreenA.Maximum = 15
        Me.SlideGreenA.Name = "SlideGreenA"
        Me.SlideGreenA.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideGreenA.Size = New System.Drawing.Size(56, 256)
        Me.SlideGreenA.TabIndex = 4
        '
        'SlideRedB
        '
        Me.SlideRedB.Location = New System.Drawing.Point(79, 200)
        Me.SlideRedB.Maximum = 15
        Me.SlideRedB.Name = "SlideRedB"
        Me.SlideRedB.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SlideRedB.Size = New System.Drawing.Size(56, 256)
        Me.SlideRedB.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(46, 465)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Red"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 500)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(427, 26)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(208, 20)
        Me.ToolStripStatusLabel1.Text = "More tools at http://tools.example"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(174, 465)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Green"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(323, 465)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Blue"
        '
        'ColourOutput
        '
        Me.ColourOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColourOutput.Location = New System.Drawing.Point(22, 23)
        Me.ColourOutput.Name = "ColourOutput"
        Me.ColourOutput.Size = New System.Drawing.Size(150, 150)
        Me.ColourOutput.TabIndex = 10
        Me.ColourOutput.Text = "You Shouldn't Be Able To See This"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label4.Location = New System.Drawing.Point(205, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Hexadecimal Value:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.Location = New System.Drawing.Point(205, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Decimal value:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label6.Location = New System.Drawing.Point(205, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(181, 31)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "RGB Colour Toy"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label7.Location = New System.Drawing.Point(205, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "#"
        '
        'RedHex
        '
        Me.RedHex.AutoSize = True
        Me.RedHex.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.RedHex.ForeColor = System.Drawing.Color.Red
        Me.RedHex.Location = New System.Drawing.Point(220, 88)
        Me.RedHex.Name = "RedHex"
        Me.RedHex.Size = New System.Drawing.Size(27, 20)
        Me.RedHex.TabIndex = 15
        Me.RedHex.Text = "00"
        '
        'BlueHex
        '
        Me.BlueHex.AutoSize = True
        Me.BlueHex.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.BlueHex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BlueHex.Location = New System.Drawing.Point(266, 88)
        Me.BlueHex.Name = "BlueHex"
        Me.BlueHex.Size = New System.Drawing.Size(27, 20)
        Me.BlueHex.TabIndex = 16
        Me.BlueHex.Text = "00"
        '
        'GreenHex
        '
        Me.GreenHex.AutoSize = True
        Me.GreenHex.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.GreenHex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GreenHex.Location = New System.Drawing.Point(243, 88)
        Me.GreenHex.Name = "GreenHex"
        Me.GreenHex.Size = New System.Drawing.Size(27, 20)
        Me.GreenHex.TabIndex = 17
        Me.GreenHex.Text = "00"
        '
        'GreenDec
        '
        Me.GreenDec.AutoSize = True
        Me.GreenDec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.GreenDec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GreenDec.Location = New System.Drawing.Point(266, 141)
        Me.GreenDec.Name = "GreenDec"
        Me.GreenDec.Size = New System.Drawing.Size(36, 20)
        Me.GreenDec.TabIndex = 21
        Me.GreenDec.Text = "000"
        '
        'BlueDec
        '
        Me.BlueDec.AutoSize = True
        Me.BlueDec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.BlueDec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BlueDec.Location = New System.Drawing.Point(313, 141)
        Me.BlueDec.Name = "BlueDec"
        Me.BlueDec.Size = New System.Drawing.Size(36, 20)
        Me.BlueDec.TabIndex = 20
        Me.BlueDec.Text = "000"
        '
        'RedDec
        '
        Me.RedDec.AutoSize = True
        Me.RedDec.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.RedDec.ForeColor = System.Drawing.Color.Red
        Me.RedDec.Location = New System.Drawing.Point(220, 141)
        Me.RedDec.Name = "RedDec"
        Me.RedDec.Size = New System.Drawing.Size(36, 20)
        Me.RedDec.TabIndex = 19
        Me.RedDec.Text = "000"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(427, 526)
        Me.Controls.Add(Me.GreenDec)
        Me.Controls.Add(Me.BlueDec)
        Me.Controls.Add(Me.RedDec)
        Me.Controls.Add(Me.GreenHex)
        Me.Controls.Add(Me.BlueHex)
        Me.Controls.Add(Me.RedHex)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ColourOutput)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SlideRedB)
        Me.Controls.Add(Me.SlideGreenA)
        Me.Controls.Add(Me.SlideGreenB)
        Me.Controls.Add(Me.SlideBlueA)
        Me.Controls.Add(Me.SlideBlueB)
        Me.Controls.Add(Me.SlideRedA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "QUASADEX^RGBColourToy"
        CType(Me.SlideRedA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideBlueB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideBlueA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideGreenB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideGreenA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlideRedB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SlideRedA As TrackBar
    Friend WithEvents SlideBlueB As TrackBar
    Friend WithEvents SlideBlueA As TrackBar
    Friend WithEvents SlideGreenB As TrackBar
    Friend WithEvents SlideGreenA As TrackBar
    Friend WithEvents SlideRedB As TrackBar
    Friend WithEvents Label1 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ColourOutput As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents RedHex As Label
    Friend WithEvents BlueHex As Label
    Friend WithEvents GreenHex As Label
    Friend WithEvents GreenDec As Label
    Friend WithEvents BlueDec As Label
    Friend WithEvents RedDec As Label
End Class
