<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scoreboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scoreboard))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblPointsHandP2 = New System.Windows.Forms.Label()
        Me.LblNetScoreP2 = New System.Windows.Forms.Label()
        Me.LblMeldScoresP2 = New System.Windows.Forms.Label()
        Me.LblRnd2 = New System.Windows.Forms.Label()
        Me.LblPointsHandP1 = New System.Windows.Forms.Label()
        Me.LblNetScoreP1 = New System.Windows.Forms.Label()
        Me.LblMeldScores1P = New System.Windows.Forms.Label()
        Me.LblRnd1 = New System.Windows.Forms.Label()
        Me.LblNName = New System.Windows.Forms.Label()
        Me.LblPname = New System.Windows.Forms.Label()
        Me.LblRnd3 = New System.Windows.Forms.Label()
        Me.LblMeldScoresP3 = New System.Windows.Forms.Label()
        Me.LblPtsHandP3 = New System.Windows.Forms.Label()
        Me.LblNetScoreP3 = New System.Windows.Forms.Label()
        Me.LblRnd4 = New System.Windows.Forms.Label()
        Me.LblMeldScoreP4 = New System.Windows.Forms.Label()
        Me.LblPtsHandP4 = New System.Windows.Forms.Label()
        Me.LblNetScoreP4 = New System.Windows.Forms.Label()
        Me.LblRnd5 = New System.Windows.Forms.Label()
        Me.LblMeldScoreP5 = New System.Windows.Forms.Label()
        Me.LblPtsHandP5 = New System.Windows.Forms.Label()
        Me.LblNetScoreP5 = New System.Windows.Forms.Label()
        Me.LblRnd6 = New System.Windows.Forms.Label()
        Me.LblMeldScoreP6 = New System.Windows.Forms.Label()
        Me.LblPtsHandP6 = New System.Windows.Forms.Label()
        Me.LblNetScoreP6 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN1 = New System.Windows.Forms.Label()
        Me.LblPtsHandN1 = New System.Windows.Forms.Label()
        Me.LblNetScoreN1 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN2 = New System.Windows.Forms.Label()
        Me.LblPtsHandN2 = New System.Windows.Forms.Label()
        Me.LblNetScoreN2 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN3 = New System.Windows.Forms.Label()
        Me.LblPtsHandN3 = New System.Windows.Forms.Label()
        Me.LblNetScoreN3 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN4 = New System.Windows.Forms.Label()
        Me.LblPtsHandN4 = New System.Windows.Forms.Label()
        Me.LblNetScoreN4 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN5 = New System.Windows.Forms.Label()
        Me.LblMeldScoreN6 = New System.Windows.Forms.Label()
        Me.LblPtsHandN5 = New System.Windows.Forms.Label()
        Me.LblPtsHandN6 = New System.Windows.Forms.Label()
        Me.LblNetScoreN5 = New System.Windows.Forms.Label()
        Me.LblNetScoreN6 = New System.Windows.Forms.Label()
        Me.LblGameScoreP = New System.Windows.Forms.Label()
        Me.LblGameScoreN = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SeaGreen
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.LblGameScoreN)
        Me.GroupBox1.Controls.Add(Me.LblGameScoreP)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN6)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN5)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN6)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN5)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN6)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN5)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN4)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN4)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN4)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN3)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN3)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN3)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN2)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN2)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN2)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreN1)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandN1)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreN1)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP6)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandP6)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreP6)
        Me.GroupBox1.Controls.Add(Me.LblRnd6)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP5)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandP5)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreP5)
        Me.GroupBox1.Controls.Add(Me.LblRnd5)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP4)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandP4)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoreP4)
        Me.GroupBox1.Controls.Add(Me.LblRnd4)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP3)
        Me.GroupBox1.Controls.Add(Me.LblPtsHandP3)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoresP3)
        Me.GroupBox1.Controls.Add(Me.LblRnd3)
        Me.GroupBox1.Controls.Add(Me.LblPointsHandP2)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP2)
        Me.GroupBox1.Controls.Add(Me.LblMeldScoresP2)
        Me.GroupBox1.Controls.Add(Me.LblRnd2)
        Me.GroupBox1.Controls.Add(Me.LblPointsHandP1)
        Me.GroupBox1.Controls.Add(Me.LblNetScoreP1)
        Me.GroupBox1.Controls.Add(Me.LblMeldScores1P)
        Me.GroupBox1.Controls.Add(Me.LblRnd1)
        Me.GroupBox1.Controls.Add(Me.LblNName)
        Me.GroupBox1.Controls.Add(Me.LblPname)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(459, 545)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Scores"
        '
        'LblPointsHandP2
        '
        Me.LblPointsHandP2.AutoSize = True
        Me.LblPointsHandP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPointsHandP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPointsHandP2.ForeColor = System.Drawing.Color.Gold
        Me.LblPointsHandP2.Location = New System.Drawing.Point(63, 149)
        Me.LblPointsHandP2.Name = "LblPointsHandP2"
        Me.LblPointsHandP2.Size = New System.Drawing.Size(102, 18)
        Me.LblPointsHandP2.TabIndex = 9
        Me.LblPointsHandP2.Text = "Points Hand :"
        '
        'LblNetScoreP2
        '
        Me.LblNetScoreP2.AutoSize = True
        Me.LblNetScoreP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP2.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP2.Location = New System.Drawing.Point(63, 167)
        Me.LblNetScoreP2.Name = "LblNetScoreP2"
        Me.LblNetScoreP2.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP2.TabIndex = 8
        Me.LblNetScoreP2.Text = "Net Score :"
        '
        'LblMeldScoresP2
        '
        Me.LblMeldScoresP2.AutoSize = True
        Me.LblMeldScoresP2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoresP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoresP2.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScoresP2.Location = New System.Drawing.Point(60, 131)
        Me.LblMeldScoresP2.Name = "LblMeldScoresP2"
        Me.LblMeldScoresP2.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoresP2.TabIndex = 7
        Me.LblMeldScoresP2.Text = "Meld Scores :"
        '
        'LblRnd2
        '
        Me.LblRnd2.AutoSize = True
        Me.LblRnd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd2.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd2.Location = New System.Drawing.Point(6, 131)
        Me.LblRnd2.Name = "LblRnd2"
        Me.LblRnd2.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd2.TabIndex = 6
        Me.LblRnd2.Text = "Rnd 2"
        '
        'LblPointsHandP1
        '
        Me.LblPointsHandP1.AutoSize = True
        Me.LblPointsHandP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPointsHandP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPointsHandP1.ForeColor = System.Drawing.Color.Gold
        Me.LblPointsHandP1.Location = New System.Drawing.Point(63, 84)
        Me.LblPointsHandP1.Name = "LblPointsHandP1"
        Me.LblPointsHandP1.Size = New System.Drawing.Size(102, 18)
        Me.LblPointsHandP1.TabIndex = 5
        Me.LblPointsHandP1.Text = "Points Hand :"
        '
        'LblNetScoreP1
        '
        Me.LblNetScoreP1.AutoSize = True
        Me.LblNetScoreP1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP1.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP1.Location = New System.Drawing.Point(63, 102)
        Me.LblNetScoreP1.Name = "LblNetScoreP1"
        Me.LblNetScoreP1.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP1.TabIndex = 4
        Me.LblNetScoreP1.Text = "Net Score :"
        '
        'LblMeldScores1P
        '
        Me.LblMeldScores1P.AutoSize = True
        Me.LblMeldScores1P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScores1P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScores1P.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScores1P.Location = New System.Drawing.Point(60, 66)
        Me.LblMeldScores1P.Name = "LblMeldScores1P"
        Me.LblMeldScores1P.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScores1P.TabIndex = 3
        Me.LblMeldScores1P.Text = "Meld Scores :"
        '
        'LblRnd1
        '
        Me.LblRnd1.AutoSize = True
        Me.LblRnd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd1.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd1.Location = New System.Drawing.Point(6, 66)
        Me.LblRnd1.Name = "LblRnd1"
        Me.LblRnd1.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd1.TabIndex = 2
        Me.LblRnd1.Text = "Rnd 1"
        '
        'LblNName
        '
        Me.LblNName.AutoSize = True
        Me.LblNName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNName.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNName.Location = New System.Drawing.Point(277, 32)
        Me.LblNName.Name = "LblNName"
        Me.LblNName.Size = New System.Drawing.Size(47, 18)
        Me.LblNName.TabIndex = 1
        Me.LblNName.Text = "North"
        '
        'LblPname
        '
        Me.LblPname.AutoSize = True
        Me.LblPname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPname.ForeColor = System.Drawing.Color.Gold
        Me.LblPname.Location = New System.Drawing.Point(60, 32)
        Me.LblPname.Name = "LblPname"
        Me.LblPname.Size = New System.Drawing.Size(55, 18)
        Me.LblPname.TabIndex = 0
        Me.LblPname.Text = "Player"
        '
        'LblRnd3
        '
        Me.LblRnd3.AutoSize = True
        Me.LblRnd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd3.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd3.Location = New System.Drawing.Point(6, 197)
        Me.LblRnd3.Name = "LblRnd3"
        Me.LblRnd3.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd3.TabIndex = 10
        Me.LblRnd3.Text = "Rnd 3"
        '
        'LblMeldScoresP3
        '
        Me.LblMeldScoresP3.AutoSize = True
        Me.LblMeldScoresP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoresP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoresP3.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScoresP3.Location = New System.Drawing.Point(63, 197)
        Me.LblMeldScoresP3.Name = "LblMeldScoresP3"
        Me.LblMeldScoresP3.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoresP3.TabIndex = 11
        Me.LblMeldScoresP3.Text = "Meld Scores :"
        '
        'LblPtsHandP3
        '
        Me.LblPtsHandP3.AutoSize = True
        Me.LblPtsHandP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandP3.ForeColor = System.Drawing.Color.Gold
        Me.LblPtsHandP3.Location = New System.Drawing.Point(63, 215)
        Me.LblPtsHandP3.Name = "LblPtsHandP3"
        Me.LblPtsHandP3.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandP3.TabIndex = 12
        Me.LblPtsHandP3.Text = "Points Hand :"
        '
        'LblNetScoreP3
        '
        Me.LblNetScoreP3.AutoSize = True
        Me.LblNetScoreP3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP3.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP3.Location = New System.Drawing.Point(63, 233)
        Me.LblNetScoreP3.Name = "LblNetScoreP3"
        Me.LblNetScoreP3.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP3.TabIndex = 13
        Me.LblNetScoreP3.Text = "Net Score :"
        '
        'LblRnd4
        '
        Me.LblRnd4.AutoSize = True
        Me.LblRnd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd4.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd4.Location = New System.Drawing.Point(6, 262)
        Me.LblRnd4.Name = "LblRnd4"
        Me.LblRnd4.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd4.TabIndex = 14
        Me.LblRnd4.Text = "Rnd 4"
        '
        'LblMeldScoreP4
        '
        Me.LblMeldScoreP4.AutoSize = True
        Me.LblMeldScoreP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreP4.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScoreP4.Location = New System.Drawing.Point(63, 262)
        Me.LblMeldScoreP4.Name = "LblMeldScoreP4"
        Me.LblMeldScoreP4.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreP4.TabIndex = 15
        Me.LblMeldScoreP4.Text = "Meld Scores :"
        '
        'LblPtsHandP4
        '
        Me.LblPtsHandP4.AutoSize = True
        Me.LblPtsHandP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandP4.ForeColor = System.Drawing.Color.Gold
        Me.LblPtsHandP4.Location = New System.Drawing.Point(63, 280)
        Me.LblPtsHandP4.Name = "LblPtsHandP4"
        Me.LblPtsHandP4.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandP4.TabIndex = 16
        Me.LblPtsHandP4.Text = "Points Hand :"
        '
        'LblNetScoreP4
        '
        Me.LblNetScoreP4.AutoSize = True
        Me.LblNetScoreP4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP4.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP4.Location = New System.Drawing.Point(63, 298)
        Me.LblNetScoreP4.Name = "LblNetScoreP4"
        Me.LblNetScoreP4.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP4.TabIndex = 17
        Me.LblNetScoreP4.Text = "Net Score :"
        '
        'LblRnd5
        '
        Me.LblRnd5.AutoSize = True
        Me.LblRnd5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd5.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd5.Location = New System.Drawing.Point(6, 325)
        Me.LblRnd5.Name = "LblRnd5"
        Me.LblRnd5.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd5.TabIndex = 18
        Me.LblRnd5.Text = "Rnd 5"
        '
        'LblMeldScoreP5
        '
        Me.LblMeldScoreP5.AutoSize = True
        Me.LblMeldScoreP5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreP5.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScoreP5.Location = New System.Drawing.Point(60, 325)
        Me.LblMeldScoreP5.Name = "LblMeldScoreP5"
        Me.LblMeldScoreP5.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreP5.TabIndex = 19
        Me.LblMeldScoreP5.Text = "Meld Scores :"
        '
        'LblPtsHandP5
        '
        Me.LblPtsHandP5.AutoSize = True
        Me.LblPtsHandP5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandP5.ForeColor = System.Drawing.Color.Gold
        Me.LblPtsHandP5.Location = New System.Drawing.Point(60, 343)
        Me.LblPtsHandP5.Name = "LblPtsHandP5"
        Me.LblPtsHandP5.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandP5.TabIndex = 20
        Me.LblPtsHandP5.Text = "Points Hand :"
        '
        'LblNetScoreP5
        '
        Me.LblNetScoreP5.AutoSize = True
        Me.LblNetScoreP5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP5.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP5.Location = New System.Drawing.Point(60, 361)
        Me.LblNetScoreP5.Name = "LblNetScoreP5"
        Me.LblNetScoreP5.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP5.TabIndex = 21
        Me.LblNetScoreP5.Text = "Net Score :"
        '
        'LblRnd6
        '
        Me.LblRnd6.AutoSize = True
        Me.LblRnd6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRnd6.ForeColor = System.Drawing.Color.Yellow
        Me.LblRnd6.Location = New System.Drawing.Point(6, 388)
        Me.LblRnd6.Name = "LblRnd6"
        Me.LblRnd6.Size = New System.Drawing.Size(48, 16)
        Me.LblRnd6.TabIndex = 22
        Me.LblRnd6.Text = "Rnd 6"
        '
        'LblMeldScoreP6
        '
        Me.LblMeldScoreP6.AutoSize = True
        Me.LblMeldScoreP6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreP6.ForeColor = System.Drawing.Color.Gold
        Me.LblMeldScoreP6.Location = New System.Drawing.Point(60, 388)
        Me.LblMeldScoreP6.Name = "LblMeldScoreP6"
        Me.LblMeldScoreP6.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreP6.TabIndex = 23
        Me.LblMeldScoreP6.Text = "Meld Scores :"
        '
        'LblPtsHandP6
        '
        Me.LblPtsHandP6.AutoSize = True
        Me.LblPtsHandP6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandP6.ForeColor = System.Drawing.Color.Gold
        Me.LblPtsHandP6.Location = New System.Drawing.Point(60, 406)
        Me.LblPtsHandP6.Name = "LblPtsHandP6"
        Me.LblPtsHandP6.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandP6.TabIndex = 24
        Me.LblPtsHandP6.Text = "Points Hand :"
        '
        'LblNetScoreP6
        '
        Me.LblNetScoreP6.AutoSize = True
        Me.LblNetScoreP6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreP6.ForeColor = System.Drawing.Color.Gold
        Me.LblNetScoreP6.Location = New System.Drawing.Point(60, 424)
        Me.LblNetScoreP6.Name = "LblNetScoreP6"
        Me.LblNetScoreP6.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreP6.TabIndex = 25
        Me.LblNetScoreP6.Text = "Net Score :"
        '
        'LblMeldScoreN1
        '
        Me.LblMeldScoreN1.AutoSize = True
        Me.LblMeldScoreN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN1.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN1.Location = New System.Drawing.Point(277, 66)
        Me.LblMeldScoreN1.Name = "LblMeldScoreN1"
        Me.LblMeldScoreN1.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN1.TabIndex = 26
        Me.LblMeldScoreN1.Text = "Meld Scores :"
        '
        'LblPtsHandN1
        '
        Me.LblPtsHandN1.AutoSize = True
        Me.LblPtsHandN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN1.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN1.Location = New System.Drawing.Point(277, 84)
        Me.LblPtsHandN1.Name = "LblPtsHandN1"
        Me.LblPtsHandN1.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN1.TabIndex = 27
        Me.LblPtsHandN1.Text = "Points Hand :"
        '
        'LblNetScoreN1
        '
        Me.LblNetScoreN1.AutoSize = True
        Me.LblNetScoreN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN1.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN1.Location = New System.Drawing.Point(277, 102)
        Me.LblNetScoreN1.Name = "LblNetScoreN1"
        Me.LblNetScoreN1.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN1.TabIndex = 28
        Me.LblNetScoreN1.Text = "Net Score :"
        '
        'LblMeldScoreN2
        '
        Me.LblMeldScoreN2.AutoSize = True
        Me.LblMeldScoreN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN2.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN2.Location = New System.Drawing.Point(277, 131)
        Me.LblMeldScoreN2.Name = "LblMeldScoreN2"
        Me.LblMeldScoreN2.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN2.TabIndex = 29
        Me.LblMeldScoreN2.Text = "Meld Scores :"
        '
        'LblPtsHandN2
        '
        Me.LblPtsHandN2.AutoSize = True
        Me.LblPtsHandN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN2.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN2.Location = New System.Drawing.Point(277, 149)
        Me.LblPtsHandN2.Name = "LblPtsHandN2"
        Me.LblPtsHandN2.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN2.TabIndex = 30
        Me.LblPtsHandN2.Text = "Points Hand :"
        '
        'LblNetScoreN2
        '
        Me.LblNetScoreN2.AutoSize = True
        Me.LblNetScoreN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN2.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN2.Location = New System.Drawing.Point(277, 167)
        Me.LblNetScoreN2.Name = "LblNetScoreN2"
        Me.LblNetScoreN2.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN2.TabIndex = 31
        Me.LblNetScoreN2.Text = "Net Score :"
        '
        'LblMeldScoreN3
        '
        Me.LblMeldScoreN3.AutoSize = True
        Me.LblMeldScoreN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN3.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN3.Location = New System.Drawing.Point(277, 197)
        Me.LblMeldScoreN3.Name = "LblMeldScoreN3"
        Me.LblMeldScoreN3.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN3.TabIndex = 32
        Me.LblMeldScoreN3.Text = "Meld Scores :"
        '
        'LblPtsHandN3
        '
        Me.LblPtsHandN3.AutoSize = True
        Me.LblPtsHandN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN3.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN3.Location = New System.Drawing.Point(277, 215)
        Me.LblPtsHandN3.Name = "LblPtsHandN3"
        Me.LblPtsHandN3.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN3.TabIndex = 33
        Me.LblPtsHandN3.Text = "Points Hand :"
        '
        'LblNetScoreN3
        '
        Me.LblNetScoreN3.AutoSize = True
        Me.LblNetScoreN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN3.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN3.Location = New System.Drawing.Point(277, 233)
        Me.LblNetScoreN3.Name = "LblNetScoreN3"
        Me.LblNetScoreN3.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN3.TabIndex = 34
        Me.LblNetScoreN3.Text = "Net Score :"
        '
        'LblMeldScoreN4
        '
        Me.LblMeldScoreN4.AutoSize = True
        Me.LblMeldScoreN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN4.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN4.Location = New System.Drawing.Point(277, 262)
        Me.LblMeldScoreN4.Name = "LblMeldScoreN4"
        Me.LblMeldScoreN4.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN4.TabIndex = 35
        Me.LblMeldScoreN4.Text = "Meld Scores :"
        '
        'LblPtsHandN4
        '
        Me.LblPtsHandN4.AutoSize = True
        Me.LblPtsHandN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN4.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN4.Location = New System.Drawing.Point(277, 280)
        Me.LblPtsHandN4.Name = "LblPtsHandN4"
        Me.LblPtsHandN4.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN4.TabIndex = 36
        Me.LblPtsHandN4.Text = "Points Hand :"
        '
        'LblNetScoreN4
        '
        Me.LblNetScoreN4.AutoSize = True
        Me.LblNetScoreN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN4.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN4.Location = New System.Drawing.Point(277, 298)
        Me.LblNetScoreN4.Name = "LblNetScoreN4"
        Me.LblNetScoreN4.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN4.TabIndex = 37
        Me.LblNetScoreN4.Text = "Net Score :"
        '
        'LblMeldScoreN5
        '
        Me.LblMeldScoreN5.AutoSize = True
        Me.LblMeldScoreN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN5.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN5.Location = New System.Drawing.Point(274, 325)
        Me.LblMeldScoreN5.Name = "LblMeldScoreN5"
        Me.LblMeldScoreN5.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN5.TabIndex = 38
        Me.LblMeldScoreN5.Text = "Meld Scores :"
        '
        'LblMeldScoreN6
        '
        Me.LblMeldScoreN6.AutoSize = True
        Me.LblMeldScoreN6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMeldScoreN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMeldScoreN6.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblMeldScoreN6.Location = New System.Drawing.Point(274, 388)
        Me.LblMeldScoreN6.Name = "LblMeldScoreN6"
        Me.LblMeldScoreN6.Size = New System.Drawing.Size(105, 18)
        Me.LblMeldScoreN6.TabIndex = 39
        Me.LblMeldScoreN6.Text = "Meld Scores :"
        '
        'LblPtsHandN5
        '
        Me.LblPtsHandN5.AutoSize = True
        Me.LblPtsHandN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN5.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN5.Location = New System.Drawing.Point(274, 343)
        Me.LblPtsHandN5.Name = "LblPtsHandN5"
        Me.LblPtsHandN5.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN5.TabIndex = 40
        Me.LblPtsHandN5.Text = "Points Hand :"
        '
        'LblPtsHandN6
        '
        Me.LblPtsHandN6.AutoSize = True
        Me.LblPtsHandN6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblPtsHandN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPtsHandN6.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblPtsHandN6.Location = New System.Drawing.Point(274, 406)
        Me.LblPtsHandN6.Name = "LblPtsHandN6"
        Me.LblPtsHandN6.Size = New System.Drawing.Size(102, 18)
        Me.LblPtsHandN6.TabIndex = 41
        Me.LblPtsHandN6.Text = "Points Hand :"
        '
        'LblNetScoreN5
        '
        Me.LblNetScoreN5.AutoSize = True
        Me.LblNetScoreN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN5.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN5.Location = New System.Drawing.Point(274, 361)
        Me.LblNetScoreN5.Name = "LblNetScoreN5"
        Me.LblNetScoreN5.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN5.TabIndex = 42
        Me.LblNetScoreN5.Text = "Net Score :"
        '
        'LblNetScoreN6
        '
        Me.LblNetScoreN6.AutoSize = True
        Me.LblNetScoreN6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNetScoreN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetScoreN6.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblNetScoreN6.Location = New System.Drawing.Point(274, 424)
        Me.LblNetScoreN6.Name = "LblNetScoreN6"
        Me.LblNetScoreN6.Size = New System.Drawing.Size(87, 18)
        Me.LblNetScoreN6.TabIndex = 43
        Me.LblNetScoreN6.Text = "Net Score :"
        '
        'LblGameScoreP
        '
        Me.LblGameScoreP.AutoSize = True
        Me.LblGameScoreP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblGameScoreP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGameScoreP.ForeColor = System.Drawing.Color.Gold
        Me.LblGameScoreP.Location = New System.Drawing.Point(12, 458)
        Me.LblGameScoreP.Name = "LblGameScoreP"
        Me.LblGameScoreP.Size = New System.Drawing.Size(177, 20)
        Me.LblGameScoreP.TabIndex = 44
        Me.LblGameScoreP.Text = "Game Scores Player:-"
        '
        'LblGameScoreN
        '
        Me.LblGameScoreN.AutoSize = True
        Me.LblGameScoreN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblGameScoreN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGameScoreN.ForeColor = System.Drawing.Color.Aquamarine
        Me.LblGameScoreN.Location = New System.Drawing.Point(237, 458)
        Me.LblGameScoreN.Name = "LblGameScoreN"
        Me.LblGameScoreN.Size = New System.Drawing.Size(172, 20)
        Me.LblGameScoreN.TabIndex = 45
        Me.LblGameScoreN.Text = "Game Scores North:-"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(136, 493)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(172, 26)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "&Finished"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Scoreboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 543)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Scoreboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scoreboard"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblNName As System.Windows.Forms.Label
    Friend WithEvents LblPname As System.Windows.Forms.Label
    Friend WithEvents LblRnd1 As System.Windows.Forms.Label
    Friend WithEvents LblPointsHandP1 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP1 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScores1P As System.Windows.Forms.Label
    Friend WithEvents LblPointsHandP2 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP2 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoresP2 As System.Windows.Forms.Label
    Friend WithEvents LblRnd2 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP6 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandP6 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreP6 As System.Windows.Forms.Label
    Friend WithEvents LblRnd6 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP5 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandP5 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreP5 As System.Windows.Forms.Label
    Friend WithEvents LblRnd5 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP4 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandP4 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreP4 As System.Windows.Forms.Label
    Friend WithEvents LblRnd4 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreP3 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandP3 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoresP3 As System.Windows.Forms.Label
    Friend WithEvents LblRnd3 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN4 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN4 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN4 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN3 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN3 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN3 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN2 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN2 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN2 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN1 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN1 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN1 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN6 As System.Windows.Forms.Label
    Friend WithEvents LblNetScoreN5 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN6 As System.Windows.Forms.Label
    Friend WithEvents LblPtsHandN5 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN6 As System.Windows.Forms.Label
    Friend WithEvents LblMeldScoreN5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LblGameScoreN As System.Windows.Forms.Label
    Friend WithEvents LblGameScoreP As System.Windows.Forms.Label
End Class
