<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtMonOne As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMonTwo As System.Windows.Forms.TextBox
    Friend WithEvents btnP2Halve As System.Windows.Forms.Button
    Friend WithEvents btnHalve As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnP1Halve As System.Windows.Forms.Button
    Friend WithEvents btnDouble As System.Windows.Forms.Button
    Friend WithEvents lblP2LP As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblP1LP As System.Windows.Forms.Label
    Friend WithEvents txtP1TotalLP As System.Windows.Forms.TextBox
    Friend WithEvents lblLPDecrease As System.Windows.Forms.Label
    Friend WithEvents lblLPIncrease As System.Windows.Forms.Label
    Friend WithEvents lblMonsterTwo As System.Windows.Forms.Label
    Friend WithEvents lblMonsterOne As System.Windows.Forms.Label
    Friend WithEvents txtLPDecrease As System.Windows.Forms.TextBox
    Friend WithEvents btnP2Decrease As System.Windows.Forms.Button
    Friend WithEvents txtLPIncrease As System.Windows.Forms.TextBox
    Friend WithEvents btnP1Decrease As System.Windows.Forms.Button
    Friend WithEvents txtP2TotalLP As System.Windows.Forms.TextBox
    Friend WithEvents btnP1Increase As System.Windows.Forms.Button
    Friend WithEvents btnP2Increase As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.txtP1TotalLP = New System.Windows.Forms.TextBox
        Me.txtMonOne = New System.Windows.Forms.TextBox
        Me.txtMonTwo = New System.Windows.Forms.TextBox
        Me.txtLPIncrease = New System.Windows.Forms.TextBox
        Me.txtLPDecrease = New System.Windows.Forms.TextBox
        Me.lblMonsterOne = New System.Windows.Forms.Label
        Me.lblMonsterTwo = New System.Windows.Forms.Label
        Me.lblLPIncrease = New System.Windows.Forms.Label
        Me.lblLPDecrease = New System.Windows.Forms.Label
        Me.lblP1LP = New System.Windows.Forms.Label
        Me.lblP2LP = New System.Windows.Forms.Label
        Me.txtP2TotalLP = New System.Windows.Forms.TextBox
        Me.btnP2Decrease = New System.Windows.Forms.Button
        Me.btnP1Decrease = New System.Windows.Forms.Button
        Me.btnP2Increase = New System.Windows.Forms.Button
        Me.btnP1Increase = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnHalve = New System.Windows.Forms.Button
        Me.btnDouble = New System.Windows.Forms.Button
        Me.btnP2Halve = New System.Windows.Forms.Button
        Me.btnP1Halve = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtP1TotalLP
        '
        Me.txtP1TotalLP.BackColor = System.Drawing.Color.Blue
        Me.txtP1TotalLP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtP1TotalLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP1TotalLP.ForeColor = System.Drawing.Color.Lime
        Me.txtP1TotalLP.Location = New System.Drawing.Point(88, 384)
        Me.txtP1TotalLP.Name = "txtP1TotalLP"
        Me.txtP1TotalLP.ReadOnly = True
        Me.txtP1TotalLP.Size = New System.Drawing.Size(112, 31)
        Me.txtP1TotalLP.TabIndex = 17
        Me.txtP1TotalLP.Text = "8000"
        Me.txtP1TotalLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMonOne
        '
        Me.txtMonOne.ForeColor = System.Drawing.Color.Black
        Me.txtMonOne.Location = New System.Drawing.Point(96, 160)
        Me.txtMonOne.Name = "txtMonOne"
        Me.txtMonOne.TabIndex = 0
        Me.txtMonOne.Text = ""
        '
        'txtMonTwo
        '
        Me.txtMonTwo.Location = New System.Drawing.Point(224, 160)
        Me.txtMonTwo.Name = "txtMonTwo"
        Me.txtMonTwo.TabIndex = 1
        Me.txtMonTwo.Text = ""
        '
        'txtLPIncrease
        '
        Me.txtLPIncrease.Location = New System.Drawing.Point(96, 256)
        Me.txtLPIncrease.Name = "txtLPIncrease"
        Me.txtLPIncrease.TabIndex = 3
        Me.txtLPIncrease.Text = ""
        '
        'txtLPDecrease
        '
        Me.txtLPDecrease.Location = New System.Drawing.Point(224, 256)
        Me.txtLPDecrease.Name = "txtLPDecrease"
        Me.txtLPDecrease.TabIndex = 6
        Me.txtLPDecrease.Text = ""
        '
        'lblMonsterOne
        '
        Me.lblMonsterOne.BackColor = System.Drawing.Color.Transparent
        Me.lblMonsterOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonsterOne.Location = New System.Drawing.Point(96, 120)
        Me.lblMonsterOne.Name = "lblMonsterOne"
        Me.lblMonsterOne.Size = New System.Drawing.Size(88, 40)
        Me.lblMonsterOne.TabIndex = 10
        Me.lblMonsterOne.Text = "Player 1 Monster:"
        '
        'lblMonsterTwo
        '
        Me.lblMonsterTwo.BackColor = System.Drawing.Color.Transparent
        Me.lblMonsterTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonsterTwo.Location = New System.Drawing.Point(224, 120)
        Me.lblMonsterTwo.Name = "lblMonsterTwo"
        Me.lblMonsterTwo.Size = New System.Drawing.Size(96, 40)
        Me.lblMonsterTwo.TabIndex = 11
        Me.lblMonsterTwo.Text = "Player 2 Monster:"
        '
        'lblLPIncrease
        '
        Me.lblLPIncrease.BackColor = System.Drawing.Color.Transparent
        Me.lblLPIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLPIncrease.Location = New System.Drawing.Point(96, 232)
        Me.lblLPIncrease.Name = "lblLPIncrease"
        Me.lblLPIncrease.Size = New System.Drawing.Size(112, 23)
        Me.lblLPIncrease.TabIndex = 13
        Me.lblLPIncrease.Text = "LP Increase:"
        '
        'lblLPDecrease
        '
        Me.lblLPDecrease.BackColor = System.Drawing.Color.Transparent
        Me.lblLPDecrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLPDecrease.Location = New System.Drawing.Point(224, 232)
        Me.lblLPDecrease.Name = "lblLPDecrease"
        Me.lblLPDecrease.Size = New System.Drawing.Size(112, 24)
        Me.lblLPDecrease.TabIndex = 14
        Me.lblLPDecrease.Text = "LP Decrease:"
        '
        'lblP1LP
        '
        Me.lblP1LP.BackColor = System.Drawing.Color.Transparent
        Me.lblP1LP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP1LP.Location = New System.Drawing.Point(88, 352)
        Me.lblP1LP.Name = "lblP1LP"
        Me.lblP1LP.Size = New System.Drawing.Size(112, 23)
        Me.lblP1LP.TabIndex = 15
        Me.lblP1LP.Text = "Player 1 LP:"
        '
        'lblP2LP
        '
        Me.lblP2LP.BackColor = System.Drawing.Color.Transparent
        Me.lblP2LP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP2LP.Location = New System.Drawing.Point(216, 352)
        Me.lblP2LP.Name = "lblP2LP"
        Me.lblP2LP.Size = New System.Drawing.Size(112, 23)
        Me.lblP2LP.TabIndex = 16
        Me.lblP2LP.Text = "Player 2 LP:"
        '
        'txtP2TotalLP
        '
        Me.txtP2TotalLP.BackColor = System.Drawing.Color.Lime
        Me.txtP2TotalLP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtP2TotalLP.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP2TotalLP.ForeColor = System.Drawing.Color.Blue
        Me.txtP2TotalLP.Location = New System.Drawing.Point(216, 384)
        Me.txtP2TotalLP.Name = "txtP2TotalLP"
        Me.txtP2TotalLP.ReadOnly = True
        Me.txtP2TotalLP.Size = New System.Drawing.Size(112, 31)
        Me.txtP2TotalLP.TabIndex = 18
        Me.txtP2TotalLP.Text = "8000"
        Me.txtP2TotalLP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnP2Decrease
        '
        Me.btnP2Decrease.Location = New System.Drawing.Point(288, 288)
        Me.btnP2Decrease.Name = "btnP2Decrease"
        Me.btnP2Decrease.Size = New System.Drawing.Size(40, 23)
        Me.btnP2Decrease.TabIndex = 8
        Me.btnP2Decrease.Text = "P2"
        '
        'btnP1Decrease
        '
        Me.btnP1Decrease.Location = New System.Drawing.Point(224, 288)
        Me.btnP1Decrease.Name = "btnP1Decrease"
        Me.btnP1Decrease.Size = New System.Drawing.Size(40, 23)
        Me.btnP1Decrease.TabIndex = 7
        Me.btnP1Decrease.Text = "P1"
        '
        'btnP2Increase
        '
        Me.btnP2Increase.Location = New System.Drawing.Point(160, 288)
        Me.btnP2Increase.Name = "btnP2Increase"
        Me.btnP2Increase.Size = New System.Drawing.Size(40, 23)
        Me.btnP2Increase.TabIndex = 5
        Me.btnP2Increase.Text = "P2"
        '
        'btnP1Increase
        '
        Me.btnP1Increase.Location = New System.Drawing.Point(96, 288)
        Me.btnP1Increase.Name = "btnP1Increase"
        Me.btnP1Increase.Size = New System.Drawing.Size(40, 23)
        Me.btnP1Increase.TabIndex = 4
        Me.btnP1Increase.Text = "P1"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(168, 200)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(88, 24)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "DUEL!"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(152, 456)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(112, 24)
        Me.btnReset.TabIndex = 9
        Me.btnReset.Text = "&New Game!"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(197, 164)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "VS"
        '
        'btnHalve
        '
        Me.btnHalve.Location = New System.Drawing.Point(264, 200)
        Me.btnHalve.Name = "btnHalve"
        Me.btnHalve.Size = New System.Drawing.Size(88, 24)
        Me.btnHalve.TabIndex = 19
        Me.btnHalve.Text = "HALVE"
        '
        'btnDouble
        '
        Me.btnDouble.Location = New System.Drawing.Point(72, 200)
        Me.btnDouble.Name = "btnDouble"
        Me.btnDouble.Size = New System.Drawing.Size(88, 24)
        Me.btnDouble.TabIndex = 20
        Me.btnDouble.Text = "DOUBLE"
        '
        'btnP2Halve
        '
        Me.btnP2Halve.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP2Halve.Location = New System.Drawing.Point(248, 416)
        Me.btnP2Halve.Name = "btnP2Halve"
        Me.btnP2Halve.Size = New System.Drawing.Size(56, 24)
        Me.btnP2Halve.TabIndex = 22
        Me.btnP2Halve.Text = "HALVE"
        Me.btnP2Halve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnP1Halve
        '
        Me.btnP1Halve.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP1Halve.Location = New System.Drawing.Point(112, 416)
        Me.btnP1Halve.Name = "btnP1Halve"
        Me.btnP1Halve.Size = New System.Drawing.Size(56, 24)
        Me.btnP1Halve.TabIndex = 23
        Me.btnP1Halve.Text = "HALVE"
        Me.btnP1Halve.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.btnP1Halve)
        Me.Controls.Add(Me.btnP2Halve)
        Me.Controls.Add(Me.btnDouble)
        Me.Controls.Add(Me.btnHalve)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnP2Increase)
        Me.Controls.Add(Me.btnP1Increase)
        Me.Controls.Add(Me.btnP2Decrease)
        Me.Controls.Add(Me.btnP1Decrease)
        Me.Controls.Add(Me.lblP2LP)
        Me.Controls.Add(Me.txtP2TotalLP)
        Me.Controls.Add(Me.lblP1LP)
        Me.Controls.Add(Me.lblLPDecrease)
        Me.Controls.Add(Me.lblLPIncrease)
        Me.Controls.Add(Me.lblMonsterTwo)
        Me.Controls.Add(Me.lblMonsterOne)
        Me.Controls.Add(Me.txtLPDecrease)
        Me.Controls.Add(Me.txtLPIncrease)
        Me.Controls.Add(Me.txtMonTwo)
        Me.Controls.Add(Me.txtMonOne)
        Me.Controls.Add(Me.txtP1TotalLP)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Yu-Gi-Oh! Calculator"
        Me.ResumeLayout(False)

    End Sub

End Class
