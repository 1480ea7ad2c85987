<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccel))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btn0 = New System.Windows.Forms.PictureBox
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.cbxOrigUnit = New System.Windows.Forms.ComboBox
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.btnBack = New System.Windows.Forms.PictureBox
        Me.btnDecimal = New System.Windows.Forms.PictureBox
        Me.btn9 = New System.Windows.Forms.PictureBox
        Me.btn8 = New System.Windows.Forms.PictureBox
        Me.btn7 = New System.Windows.Forms.PictureBox
        Me.btnEquals = New System.Windows.Forms.PictureBox
        Me.btn6 = New System.Windows.Forms.PictureBox
        Me.btn5 = New System.Windows.Forms.PictureBox
        Me.btn4 = New System.Windows.Forms.PictureBox
        Me.btnC = New System.Windows.Forms.PictureBox
        Me.btn3 = New System.Windows.Forms.PictureBox
        Me.btn2 = New System.Windows.Forms.PictureBox
        Me.btn1 = New System.Windows.Forms.PictureBox
        Me.menuTransfer = New System.Windows.Forms.ContextMenu
        Me.itemTransfer = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 800)
        '
        'btn0
        '
        Me.btn0.Image = CType(resources.GetObject("btn0.Image"), System.Drawing.Image)
        Me.btn0.Location = New System.Drawing.Point(352, 716)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(106, 60)
        '
        'txtResult
        '
        Me.txtResult.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtResult.ContextMenu = Me.menuTransfer
        Me.txtResult.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Regular)
        Me.txtResult.Location = New System.Drawing.Point(19, 431)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(426, 32)
        Me.txtResult.TabIndex = 34
        '
        'cbxOrigUnit
        '
        Me.cbxOrigUnit.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.cbxOrigUnit.Items.Add("Metres/s2  >  Feet/s2")
        Me.cbxOrigUnit.Items.Add("Feet/s2  >  Metres/s2")
        Me.cbxOrigUnit.Items.Add("G-Force  >  Metres/s2")
        Me.cbxOrigUnit.Items.Add("Metres/s2  >  G-Force")
        Me.cbxOrigUnit.Location = New System.Drawing.Point(19, 272)
        Me.cbxOrigUnit.Name = "cbxOrigUnit"
        Me.cbxOrigUnit.Size = New System.Drawing.Size(426, 30)
        Me.cbxOrigUnit.TabIndex = 33
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.txtInput.Location = New System.Drawing.Point(19, 140)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(426, 29)
        Me.txtInput.TabIndex = 32
        '
        'btnBack
        '
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(0, 0)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(78, 73)
        '
        'btnDecimal
        '
        Me.btnDecimal.Image = CType(resources.GetObject("btnDecimal.Image"), System.Drawing.Image)
        Me.btnDecimal.Location = New System.Drawing.Point(352, 628)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(104, 61)
        '
        'btn9
        '
        Me.btn9.Image = CType(resources.GetObject("btn9.Image"), System.Drawing.Image)
        Me.btn9.Location = New System.Drawing.Point(243, 715)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(105, 61)
        '
        'btn8
        '
        Me.btn8.Image = CType(resources.GetObject("btn8.Image"), System.Drawing.Image)
        Me.btn8.Location = New System.Drawing.Point(133, 715)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 61)
        '
        'btn7
        '
        Me.btn7.Image = CType(resources.GetObject("btn7.Image"), System.Drawing.Image)
        Me.btn7.Location = New System.Drawing.Point(22, 715)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(105, 61)
        '
        'btnEquals
        '
        Me.btnEquals.Image = CType(resources.GetObject("btnEquals.Image"), System.Drawing.Image)
        Me.btnEquals.Location = New System.Drawing.Point(342, 355)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(107, 62)
        '
        'btn6
        '
        Me.btn6.Image = CType(resources.GetObject("btn6.Image"), System.Drawing.Image)
        Me.btn6.Location = New System.Drawing.Point(242, 628)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(106, 60)
        '
        'btn5
        '
        Me.btn5.Image = CType(resources.GetObject("btn5.Image"), System.Drawing.Image)
        Me.btn5.Location = New System.Drawing.Point(132, 629)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(105, 59)
        '
        'btn4
        '
        Me.btn4.Image = CType(resources.GetObject("btn4.Image"), System.Drawing.Image)
        Me.btn4.Location = New System.Drawing.Point(22, 631)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(105, 60)
        '
        'btnC
        '
        Me.btnC.Image = CType(resources.GetObject("btnC.Image"), System.Drawing.Image)
        Me.btnC.Location = New System.Drawing.Point(350, 537)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(106, 64)
        '
        'btn3
        '
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.Location = New System.Drawing.Point(241, 539)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(107, 61)
        '
        'btn2
        '
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.Location = New System.Drawing.Point(130, 538)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(107, 62)
        '
        'btn1
        '
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.Location = New System.Drawing.Point(20, 538)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(107, 62)
        '
        'menuTransfer
        '
        Me.menuTransfer.MenuItems.Add(Me.itemTransfer)
        '
        'itemTransfer
        '
        Me.itemTransfer.Text = "Use as Input Value"
        '
        'frmAccel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(480, 800)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.cbxOrigUnit)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btnEquals)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "frmAccel"
        Me.Text = "mConvert"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn0 As System.Windows.Forms.PictureBox
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents cbxOrigUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.PictureBox
    Friend WithEvents btnDecimal As System.Windows.Forms.PictureBox
    Friend WithEvents btn9 As System.Windows.Forms.PictureBox
    Friend WithEvents btn8 As System.Windows.Forms.PictureBox
    Friend WithEvents btn7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnEquals As System.Windows.Forms.PictureBox
    Friend WithEvents btn6 As System.Windows.Forms.PictureBox
    Friend WithEvents btn5 As System.Windows.Forms.PictureBox
    Friend WithEvents btn4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnC As System.Windows.Forms.PictureBox
    Friend WithEvents btn3 As System.Windows.Forms.PictureBox
    Friend WithEvents btn2 As System.Windows.Forms.PictureBox
    Friend WithEvents btn1 As System.Windows.Forms.PictureBox
    Friend WithEvents menuTransfer As System.Windows.Forms.ContextMenu
    Friend WithEvents itemTransfer As System.Windows.Forms.MenuItem
End Class
