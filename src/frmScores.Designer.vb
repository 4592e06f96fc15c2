Partial Class frmScores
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblLevel1 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblLevel2 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblLevel3 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblLevel4 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblLevel5 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblLevel10 As System.Windows.Forms.Label
    Friend WithEvents lblScore10 As System.Windows.Forms.Label
    Friend WithEvents lblName10 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblLevel9 As System.Windows.Forms.Label
    Friend WithEvents lblScore9 As System.Windows.Forms.Label
    Friend WithEvents lblName9 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblLevel8 As System.Windows.Forms.Label
    Friend WithEvents lblScore8 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblLevel7 As System.Windows.Forms.Label
    Friend WithEvents lblScore7 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblLevel6 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmScores))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblLevel1 = New System.Windows.Forms.Label
        Me.lblScore1 = New System.Windows.Forms.Label
        Me.lblName1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblLevel2 = New System.Windows.Forms.Label
        Me.lblScore2 = New System.Windows.Forms.Label
        Me.lblName2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblLevel3 = New System.Windows.Forms.Label
        Me.lblScore3 = New System.Windows.Forms.Label
        Me.lblName3 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblLevel4 = New System.Windows.Forms.Label
        Me.lblScore4 = New System.Windows.Forms.Label
        Me.lblName4 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblLevel5 = New System.Windows.Forms.Label
        Me.lblScore5 = New System.Windows.Forms.Label
        Me.lblName5 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblLevel10 = New System.Windows.Forms.Label
        Me.lblScore10 = New System.Windows.Forms.Label
        Me.lblName10 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblLevel9 = New System.Windows.Forms.Label
        Me.lblScore9 = New System.Windows.Forms.Label
        Me.lblName9 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblLevel8 = New System.Windows.Forms.Label
        Me.lblScore8 = New System.Windows.Forms.Label
        Me.lblName8 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblLevel7 = New System.Windows.Forms.Label
        Me.lblScore7 = New System.Windows.Forms.Label
        Me.lblName7 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblLevel6 = New System.Windows.Forms.Label
        Me.lblScore6 = New System.Windows.Forms.Label
        Me.lblName6 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lblLevel10)
        Me.Panel1.Controls.Add(Me.lblScore10)
        Me.Panel1.Controls.Add(Me.lblName10)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.lblLevel9)
        Me.Panel1.Controls.Add(Me.lblScore9)
        Me.Panel1.Controls.Add(Me.lblName9)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.lblLevel8)
        Me.Panel1.Controls.Add(Me.lblScore8)
        Me.Panel1.Controls.Add(Me.lblName8)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.lblLevel7)
        Me.Panel1.Controls.Add(Me.lblScore7)
        Me.Panel1.Controls.Add(Me.lblName7)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.lblLevel6)
        Me.Panel1.Controls.Add(Me.lblScore6)
        Me.Panel1.Controls.Add(Me.lblName6)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.lblLevel5)
        Me.Panel1.Controls.Add(Me.lblScore5)
        Me.Panel1.Controls.Add(Me.lblName5)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.lblLevel4)
        Me.Panel1.Controls.Add(Me.lblScore4)
        Me.Panel1.Controls.Add(Me.lblName4)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.lblLevel3)
        Me.Panel1.Controls.Add(Me.lblScore3)
        Me.Panel1.Controls.Add(Me.lblName3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblLevel2)
        Me.Panel1.Controls.Add(Me.lblScore2)
        Me.Panel1.Controls.Add(Me.lblName2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lblLevel1)
        Me.Panel1.Controls.Add(Me.lblScore1)
        Me.Panel1.Controls.Add(Me.lblName1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(33, 21)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 469)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rank"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(100, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(320, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Score"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(440, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Level"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(25, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(463, 4)
        Me.Label5.TabIndex = 4
        '
        'lblLevel1
        '
        Me.lblLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel1.Location = New System.Drawing.Point(440, 72)
        Me.lblLevel1.Name = "lblLevel1"
        Me.lblLevel1.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel1.TabIndex = 8
        Me.lblLevel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore1
        '
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore1.Location = New System.Drawing.Point(320, 72)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(96, 24)
        Me.lblScore1.TabIndex = 7
        Me.lblScore1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName1
        '
        Me.lblName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName1.Location = New System.Drawing.Point(100, 72)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(196, 24)
        Me.lblName1.TabIndex = 6
        Me.lblName1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel2
        '
        Me.lblLevel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel2.Location = New System.Drawing.Point(440, 112)
        Me.lblLevel2.Name = "lblLevel2"
        Me.lblLevel2.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel2.TabIndex = 12
        Me.lblLevel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore2
        '
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore2.Location = New System.Drawing.Point(320, 112)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(96, 24)
        Me.lblScore2.TabIndex = 11
        Me.lblScore2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName2
        '
        Me.lblName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName2.Location = New System.Drawing.Point(100, 112)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(196, 24)
        Me.lblName2.TabIndex = 10
        Me.lblName2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(26, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 24)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel3
        '
        Me.lblLevel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel3.Location = New System.Drawing.Point(440, 152)
        Me.lblLevel3.Name = "lblLevel3"
        Me.lblLevel3.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel3.TabIndex = 16
        Me.lblLevel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore3
        '
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore3.Location = New System.Drawing.Point(320, 152)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(96, 24)
        Me.lblScore3.TabIndex = 15
        Me.lblScore3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName3
        '
        Me.lblName3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName3.Location = New System.Drawing.Point(100, 152)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(196, 24)
        Me.lblName3.TabIndex = 14
        Me.lblName3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(26, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel4
        '
        Me.lblLevel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel4.Location = New System.Drawing.Point(440, 192)
        Me.lblLevel4.Name = "lblLevel4"
        Me.lblLevel4.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel4.TabIndex = 20
        Me.lblLevel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore4
        '
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore4.Location = New System.Drawing.Point(320, 192)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(96, 24)
        Me.lblScore4.TabIndex = 19
        Me.lblScore4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName4
        '
        Me.lblName4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName4.Location = New System.Drawing.Point(100, 192)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(196, 24)
        Me.lblName4.TabIndex = 18
        Me.lblName4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(26, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 24)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel5
        '
        Me.lblLevel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel5.Location = New System.Drawing.Point(440, 232)
        Me.lblLevel5.Name = "lblLevel5"
        Me.lblLevel5.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel5.TabIndex = 24
        Me.lblLevel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore5
        '
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore5.Location = New System.Drawing.Point(320, 232)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(96, 24)
        Me.lblScore5.TabIndex = 23
        Me.lblScore5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName5
        '
        Me.lblName5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName5.Location = New System.Drawing.Point(100, 232)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(196, 24)
        Me.lblName5.TabIndex = 22
        Me.lblName5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(26, 192)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 24)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel10
        '
        Me.lblLevel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel10.Location = New System.Drawing.Point(440, 432)
        Me.lblLevel10.Name = "lblLevel10"
        Me.lblLevel10.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel10.TabIndex = 44
        Me.lblLevel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore10
        '
        Me.lblScore10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore10.Location = New System.Drawing.Point(320, 432)
        Me.lblScore10.Name = "lblScore10"
        Me.lblScore10.Size = New System.Drawing.Size(96, 24)
        Me.lblScore10.TabIndex = 43
        Me.lblScore10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName10
        '
        Me.lblName10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName10.Location = New System.Drawing.Point(100, 432)
        Me.lblName10.Name = "lblName10"
        Me.lblName10.Size = New System.Drawing.Size(196, 24)
        Me.lblName10.TabIndex = 42
        Me.lblName10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(26, 392)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 24)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "9"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel9
        '
        Me.lblLevel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel9.Location = New System.Drawing.Point(440, 392)
        Me.lblLevel9.Name = "lblLevel9"
        Me.lblLevel9.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel9.TabIndex = 40
        Me.lblLevel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore9
        '
        Me.lblScore9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore9.Location = New System.Drawing.Point(320, 392)
        Me.lblScore9.Name = "lblScore9"
        Me.lblScore9.Size = New System.Drawing.Size(96, 24)
        Me.lblScore9.TabIndex = 39
        Me.lblScore9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName9
        '
        Me.lblName9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName9.Location = New System.Drawing.Point(100, 392)
        Me.lblName9.Name = "lblName9"
        Me.lblName9.Size = New System.Drawing.Size(196, 24)
        Me.lblName9.TabIndex = 38
        Me.lblName9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(26, 352)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 24)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "8"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel8
        '
        Me.lblLevel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel8.Location = New System.Drawing.Point(440, 352)
        Me.lblLevel8.Name = "lblLevel8"
        Me.lblLevel8.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel8.TabIndex = 36
        Me.lblLevel8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore8
        '
        Me.lblScore8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore8.Location = New System.Drawing.Point(320, 352)
        Me.lblScore8.Name = "lblScore8"
        Me.lblScore8.Size = New System.Drawing.Size(96, 24)
        Me.lblScore8.TabIndex = 35
        Me.lblScore8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName8
        '
        Me.lblName8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName8.Location = New System.Drawing.Point(100, 352)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(196, 24)
        Me.lblName8.TabIndex = 34
        Me.lblName8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(26, 272)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 24)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "6"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel7
        '
        Me.lblLevel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel7.Location = New System.Drawing.Point(440, 312)
        Me.lblLevel7.Name = "lblLevel7"
        Me.lblLevel7.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel7.TabIndex = 32
        Me.lblLevel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore7
        '
        Me.lblScore7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore7.Location = New System.Drawing.Point(320, 312)
        Me.lblScore7.Name = "lblScore7"
        Me.lblScore7.Size = New System.Drawing.Size(96, 24)
        Me.lblScore7.TabIndex = 31
        Me.lblScore7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName7
        '
        Me.lblName7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName7.Location = New System.Drawing.Point(100, 312)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(196, 24)
        Me.lblName7.TabIndex = 30
        Me.lblName7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(26, 312)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 24)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "7"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblLevel6
        '
        Me.lblLevel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLevel6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel6.Location = New System.Drawing.Point(440, 272)
        Me.lblLevel6.Name = "lblLevel6"
        Me.lblLevel6.Size = New System.Drawing.Size(48, 24)
        Me.lblLevel6.TabIndex = 28
        Me.lblLevel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblScore6
        '
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblScore6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore6.Location = New System.Drawing.Point(320, 272)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(96, 24)
        Me.lblScore6.TabIndex = 27
        Me.lblScore6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblName6
        '
        Me.lblName6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblName6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName6.Location = New System.Drawing.Point(100, 272)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(196, 24)
        Me.lblName6.TabIndex = 26
        Me.lblName6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(26, 432)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 24)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "10"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmScores
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(578, 511)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bacon Hunting Masters"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
