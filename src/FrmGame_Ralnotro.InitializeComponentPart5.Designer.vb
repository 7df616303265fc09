Imports System.ComponentModel
Imports System.Management

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TbResult132
        '
        Me.TbResult132.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult132.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult132.Location = New System.Drawing.Point(452, 860)
        Me.TbResult132.Name = "TbResult132"
        Me.TbResult132.ReadOnly = True
        Me.TbResult132.Size = New System.Drawing.Size(68, 13)
        Me.TbResult132.TabIndex = 763
        '
        'LbResultTime133
        '
        Me.LbResultTime133.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime133.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime133.ForeColor = System.Drawing.Color.White
        Me.LbResultTime133.Location = New System.Drawing.Point(2, 860)
        Me.LbResultTime133.Name = "LbResultTime133"
        Me.LbResultTime133.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime133.TabIndex = 764
        Me.LbResultTime133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime133.Visible = False
        '
        'TbResult133
        '
        Me.TbResult133.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult133.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult133.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult133.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult133.Location = New System.Drawing.Point(62, 860)
        Me.TbResult133.Name = "TbResult133"
        Me.TbResult133.ReadOnly = True
        Me.TbResult133.Size = New System.Drawing.Size(68, 13)
        Me.TbResult133.TabIndex = 765
        '
        'LbResultTime134
        '
        Me.LbResultTime134.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime134.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime134.ForeColor = System.Drawing.Color.White
        Me.LbResultTime134.Location = New System.Drawing.Point(132, 860)
        Me.LbResultTime134.Name = "LbResultTime134"
        Me.LbResultTime134.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime134.TabIndex = 766
        Me.LbResultTime134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime134.Visible = False
        '
        'TbResult134
        '
        Me.TbResult134.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult134.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult134.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult134.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult134.Location = New System.Drawing.Point(192, 860)
        Me.TbResult134.Name = "TbResult134"
        Me.TbResult134.ReadOnly = True
        Me.TbResult134.Size = New System.Drawing.Size(68, 13)
        Me.TbResult134.TabIndex = 767
        '
        'LbResultTime135
        '
        Me.LbResultTime135.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime135.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime135.ForeColor = System.Drawing.Color.White
        Me.LbResultTime135.Location = New System.Drawing.Point(262, 886)
        Me.LbResultTime135.Name = "LbResultTime135"
        Me.LbResultTime135.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime135.TabIndex = 768
        Me.LbResultTime135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime135.Visible = False
        '
        'TbResult135
        '
        Me.TbResult135.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult135.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult135.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult135.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult135.Location = New System.Drawing.Point(322, 886)
        Me.TbResult135.Name = "TbResult135"
        Me.TbResult135.ReadOnly = True
        Me.TbResult135.Size = New System.Drawing.Size(68, 13)
        Me.TbResult135.TabIndex = 769
        '
        'LbResultTime136
        '
        Me.LbResultTime136.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime136.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime136.ForeColor = System.Drawing.Color.White
        Me.LbResultTime136.Location = New System.Drawing.Point(392, 886)
        Me.LbResultTime136.Name = "LbResultTime136"
        Me.LbResultTime136.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime136.TabIndex = 770
        Me.LbResultTime136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime136.Visible = False
        '
        'TbResult136
        '
        Me.TbResult136.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult136.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult136.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult136.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult136.Location = New System.Drawing.Point(452, 886)
        Me.TbResult136.Name = "TbResult136"
        Me.TbResult136.ReadOnly = True
        Me.TbResult136.Size = New System.Drawing.Size(68, 13)
        Me.TbResult136.TabIndex = 771
        '
        'LbResultTime137
        '
        Me.LbResultTime137.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime137.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime137.ForeColor = System.Drawing.Color.White
        Me.LbResultTime137.Location = New System.Drawing.Point(2, 886)
        Me.LbResultTime137.Name = "LbResultTime137"
        Me.LbResultTime137.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime137.TabIndex = 772
        Me.LbResultTime137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime137.Visible = False
        '
        'TbResult137
        '
        Me.TbResult137.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult137.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult137.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult137.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult137.Location = New System.Drawing.Point(62, 886)
        Me.TbResult137.Name = "TbResult137"
        Me.TbResult137.ReadOnly = True
        Me.TbResult137.Size = New System.Drawing.Size(68, 13)
        Me.TbResult137.TabIndex = 773
        '
        'LbResultTime138
        '
        Me.LbResultTime138.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime138.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime138.ForeColor = System.Drawing.Color.White
        Me.LbResultTime138.Location = New System.Drawing.Point(132, 886)
        Me.LbResultTime138.Name = "LbResultTime138"
        Me.LbResultTime138.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime138.TabIndex = 774
        Me.LbResultTime138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime138.Visible = False
        '
        'TbResult138
        '
        Me.TbResult138.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult138.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult138.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult138.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult138.Location = New System.Drawing.Point(192, 886)
        Me.TbResult138.Name = "TbResult138"
        Me.TbResult138.ReadOnly = True
        Me.TbResult138.Size = New System.Drawing.Size(68, 13)
        Me.TbResult138.TabIndex = 775
        '
        'LbResultTime139
        '
        Me.LbResultTime139.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime139.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime139.ForeColor = System.Drawing.Color.White
        Me.LbResultTime139.Location = New System.Drawing.Point(262, 886)
        Me.LbResultTime139.Name = "LbResultTime139"
        Me.LbResultTime139.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime139.TabIndex = 776
        Me.LbResultTime139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime139.Visible = False
        '
        'TbResult139
        '
        Me.TbResult139.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult139.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult139.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult139.Location = New System.Drawing.Point(322, 886)
        Me.TbResult139.Name = "TbResult139"
        Me.TbResult139.ReadOnly = True
        Me.TbResult139.Size = New System.Drawing.Size(68, 13)
        Me.TbResult139.TabIndex = 777
        '
        'LbResultTime140
        '
        Me.LbResultTime140.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime140.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime140.ForeColor = System.Drawing.Color.White
        Me.LbResultTime140.Location = New System.Drawing.Point(392, 912)
        Me.LbResultTime140.Name = "LbResultTime140"
        Me.LbResultTime140.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime140.TabIndex = 778
        Me.LbResultTime140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime140.Visible = False
        '
        'TbResult140
        '
        Me.TbResult140.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult140.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult140.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult140.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult140.Location = New System.Drawing.Point(452, 912)
        Me.TbResult140.Name = "TbResult140"
        Me.TbResult140.ReadOnly = True
        Me.TbResult140.Size = New System.Drawing.Size(68, 13)
        Me.TbResult140.TabIndex = 779
        '
        'LbResultTime141
        '
        Me.LbResultTime141.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime141.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime141.ForeColor = System.Drawing.Color.White
        Me.LbResultTime141.Location = New System.Drawing.Point(2, 912)
        Me.LbResultTime141.Name = "LbResultTime141"
        Me.LbResultTime141.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime141.TabIndex = 780
        Me.LbResultTime141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime141.Visible = False
        '
        'TbResult141
        '
        Me.TbResult141.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult141.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult141.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult141.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult141.Location = New System.Drawing.Point(62, 912)
        Me.TbResult141.Name = "TbResult141"
        Me.TbResult141.ReadOnly = True
        Me.TbResult141.Size = New System.Drawing.Size(68, 13)
        Me.TbResult141.TabIndex = 781
        '
        'LbResultTime142
        '
        Me.LbResultTime142.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime142.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime142.ForeColor = System.Drawing.Color.White
        Me.LbResultTime142.Location = New System.Drawing.Point(132, 912)
        Me.LbResultTime142.Name = "LbResultTime142"
        Me.LbResultTime142.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime142.TabIndex = 782
        Me.LbResultTime142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime142.Visible = False
        '
        'TbResult142
        '
        Me.TbResult142.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult142.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult142.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult142.Location = New System.Drawing.Point(192, 912)
        Me.TbResult142.Name = "TbResult142"
        Me.TbResult142.ReadOnly = True
        Me.TbResult142.Size = New System.Drawing.Size(68, 13)
        Me.TbResult142.TabIndex = 783
        '
        'LbResultTime143
        '
        Me.LbResultTime143.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime143.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime143.ForeColor = System.Drawing.Color.White
        Me.LbResultTime143.Location = New System.Drawing.Point(262, 938)
        Me.LbResultTime143.Name = "LbResultTime143"
        Me.LbResultTime143.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime143.TabIndex = 784
        Me.LbResultTime143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime143.Visible = False
        '
        'TbResult143
        '
        Me.TbResult143.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult143.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult143.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult143.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult143.Location = New System.Drawing.Point(322, 938)
        Me.TbResult143.Name = "TbResult143"
        Me.TbResult143.ReadOnly = True
        Me.TbResult143.Size = New System.Drawing.Size(68, 13)
        Me.TbResult143.TabIndex = 785
        '
        'LbResultTime144
        '
        Me.LbResultTime144.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime144.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime144.ForeColor = System.Drawing.Color.White
        Me.LbResultTime144.Location = New System.Drawing.Point(392, 938)
        Me.LbResultTime144.Name = "LbResultTime144"
        Me.LbResultTime144.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime144.TabIndex = 786
        Me.LbResultTime144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime144.Visible = False
        '
        'TbResult144
        '
        Me.TbResult144.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult144.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult144.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult144.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult144.Location = New System.Drawing.Point(452, 938)
        Me.TbResult144.Name = "TbResult144"
        Me.TbResult144.ReadOnly = True
        Me.TbResult144.Size = New System.Drawing.Size(68, 13)
        Me.TbResult144.TabIndex = 787
        '
        'LbResultTime145
        '
        Me.LbResultTime145.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime145.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime145.ForeColor = System.Drawing.Color.White
        Me.LbResultTime145.Location = New System.Drawing.Point(2, 938)
        Me.LbResultTime145.Name = "LbResultTime145"
        Me.LbResultTime145.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime145.TabIndex = 788
        Me.LbResultTime145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime145.Visible = False
        '
        'TbResult145
        '
        Me.TbResult145.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult145.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult145.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult145.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult145.Location = New System.Drawing.Point(62, 938)
        Me.TbResult145.Name = "TbResult145"
        Me.TbResult145.ReadOnly = True
        Me.TbResult145.Size = New System.Drawing.Size(68, 13)
        Me.TbResult145.TabIndex = 789
        '
        'LbResultTime146
        '
        Me.LbResultTime146.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime146.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime146.ForeColor = System.Drawing.Color.White
        Me.LbResultTime146.Location = New System.Drawing.Point(132, 938)
        Me.LbResultTime146.Name = "LbResultTime146"
        Me.LbResultTime146.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime146.TabIndex = 790
        Me.LbResultTime146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime146.Visible = False
        '
        'TbResult146
        '
        Me.TbResult146.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult146.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult146.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult146.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult146.Location = New System.Drawing.Point(192, 938)
        Me.TbResult146.Name = "TbResult146"
        Me.TbResult146.ReadOnly = True
        Me.TbResult146.Size = New System.Drawing.Size(68, 13)
        Me.TbResult146.TabIndex = 791
        '
        'LbResultTime147
        '
        Me.LbResultTime147.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime147.ForeColor = System.Drawing.Color.White
        Me.LbResultTime147.Location = New System.Drawing.Point(262, 938)
        Me.LbResultTime147.Name = "LbResultTime147"
        Me.LbResultTime147.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime147.TabIndex = 792
        Me.LbResultTime147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime147.Visible = False
        '
        'TbResult147
        '
        Me.TbResult147.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult147.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult147.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult147.Location = New System.Drawing.Point(322, 938)
        Me.TbResult147.Name = "TbResult147"
        Me.TbResult147.ReadOnly = True
        Me.TbResult147.Size = New System.Drawing.Size(68, 13)
        Me.TbResult147.TabIndex = 793
        '
        'LbResultTime148
        '
        Me.LbResultTime148.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime148.ForeColor = System.Drawing.Color.White
        Me.LbResultTime148.Location = New System.Drawing.Point(392, 964)
        Me.LbResultTime148.Name = "LbResultTime148"
        Me.LbResultTime148.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime148.TabIndex = 794
        Me.LbResultTime148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime148.Visible = False
        '
        'TbResult148
        '
        Me.TbResult148.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult148.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult148.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult148.Location = New System.Drawing.Point(452, 964)
        Me.TbResult148.Name = "TbResult148"
        Me.TbResult148.ReadOnly = True
        Me.TbResult148.Size = New System.Drawing.Size(68, 13)
        Me.TbResult148.TabIndex = 795
        '
        'LbResultTime149
        '
        Me.LbResultTime149.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime149.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime149.ForeColor = System.Drawing.Color.White
        Me.LbResultTime149.Location = New System.Drawing.Point(2, 964)
        Me.LbResultTime149.Name = "LbResultTime149"
        Me.LbResultTime149.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime149.TabIndex = 796
        Me.LbResultTime149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime149.Visible = False
        '
        'TbResult149
        '
        Me.TbResult149.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult149.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult149.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult149.Location = New System.Drawing.Point(62, 964)
        Me.TbResult149.Name = "TbResult149"
        Me.TbResult149.ReadOnly = True
        Me.TbResult149.Size = New System.Drawing.Size(68, 13)
        Me.TbResult149.TabIndex = 797
        '
        'LbResultTime150
        '
        Me.LbResultTime150.BackColor = System.Drawing.Color.DarkRed
        Me.LbResultTime150.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbResultTime150.ForeColor = System.Drawing.Color.White
        Me.LbResultTime150.Location = New System.Drawing.Point(132, 964)
        Me.LbResultTime150.Name = "LbResultTime150"
        Me.LbResultTime150.Size = New System.Drawing.Size(68, 20)
        Me.LbResultTime150.TabIndex = 798
        Me.LbResultTime150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LbResultTime150.Visible = False
        '
        'TbResult150
        '
        Me.TbResult150.BackColor = System.Drawing.Color.DarkRed
        Me.TbResult150.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbResult150.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbResult150.ForeColor = System.Drawing.Color.Yellow
        Me.TbResult150.Location = New System.Drawing.Point(192, 964)
        Me.TbResult150.Name = "TbResult150"
        Me.TbResult150.ReadOnly = True
        Me.TbResult150.Size = New System.Drawing.Size(68, 13)
        Me.TbResult150.TabIndex = 799
        '
        'PnlMainGrid
        '
        Me.PnlMainGrid.BackColor = System.Drawing.Color.LawnGreen
        Me.PnlMainGrid.Controls.Add(Me.Tb00)
        Me.PnlMainGrid.Location = New System.Drawing.Point(532, 63)
        Me.PnlMainGrid.Name = "PnlMainGrid"
        Me.PnlMainGrid.Size = New System.Drawing.Size(829, 630)
        Me.PnlMainGrid.TabIndex = 100
        '
        'Tb00
        '
        Me.Tb00.BackColor = System.Drawing.Color.White
        Me.Tb00.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.28571!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tb00.Location = New System.Drawing.Point(15, 25)
        Me.Tb00.MaxLength = 5
        Me.Tb00.Multiline = True
        Me.Tb00.Name = "Tb00"
        Me.Tb00.Size = New System.Drawing.Size(52, 30)
        Me.Tb00.TabIndex = 301
        Me.Tb00.Tag = 0
        Me.Tb00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb00
        '
        Me.Lb00.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb00.ForeColor = System.Drawing.Color.Black
        Me.Lb00.Location = New System.Drawing.Point(539, 68)
        Me.Lb00.Name = "Lb00"
        Me.Lb00.Size = New System.Drawing.Size(68, 20)
        Me.Lb00.TabIndex = 300
        Me.Lb00.Text = "NR00"
        Me.Lb00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb01
        '
        Me.Lb01.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb01.ForeColor = System.Drawing.Color.Black
        Me.Lb01.Location = New System.Drawing.Point(613, 68)
        Me.Lb01.Name = "Lb01"
        Me.Lb01.Size = New System.Drawing.Size(68, 20)
        Me.Lb01.TabIndex = 302
        Me.Lb01.Text = "NR01"
        Me.Lb01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb02
        '
        Me.Lb02.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb02.ForeColor = System.Drawing.Color.Black
        Me.Lb02.Location = New System.Drawing.Point(687, 68)
        Me.Lb02.Name = "Lb02"
        Me.Lb02.Size = New System.Drawing.Size(68, 20)
        Me.Lb02.TabIndex = 304
        Me.Lb02.Text = "NR02"
        Me.Lb02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb03
        '
        Me.Lb03.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb03.ForeColor = System.Drawing.Color.Black
        Me.Lb03.Location = New System.Drawing.Point(761, 68)
        Me.Lb03.Name = "Lb03"
        Me.Lb03.Size = New System.Drawing.Size(68, 20)
        Me.Lb03.TabIndex = 306
        Me.Lb03.Text = "NR03"
        Me.Lb03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb04
        '
        Me.Lb04.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb04.ForeColor = System.Drawing.Color.Black
        Me.Lb04.Location = New System.Drawing.Point(835, 68)
        Me.Lb04.Name = "Lb04"
        Me.Lb04.Size = New System.Drawing.Size(68, 20)
        Me.Lb04.TabIndex = 308
        Me.Lb04.Text = "NR04"
        Me.Lb04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb05
        '
        Me.Lb05.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb05.ForeColor = System.Drawing.Color.Black
        Me.Lb05.Location = New System.Drawing.Point(909, 68)
        Me.Lb05.Name = "Lb05"
        Me.Lb05.Size = New System.Drawing.Size(68, 20)
        Me.Lb05.TabIndex = 310
        Me.Lb05.Text = "NR05"
        Me.Lb05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb06
        '
        Me.Lb06.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb06.ForeColor = System.Drawing.Color.Black
        Me.Lb06.Location = New System.Drawing.Point(983, 68)
        Me.Lb06.Name = "Lb06"
        Me.Lb06.Size = New System.Drawing.Size(68, 20)
        Me.Lb06.TabIndex = 312
        Me.Lb06.Text = "NR06"
        Me.Lb06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb07
        '
        Me.Lb07.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb07.ForeColor = System.Drawing.Color.Black
        Me.Lb07.Location = New System.Drawing.Point(1057, 68)
        Me.Lb07.Name = "Lb07"
        Me.Lb07.Size = New System.Drawing.Size(68, 20)
        Me.Lb07.TabIndex = 314
        Me.Lb07.Text = "NR07"
        Me.Lb07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb08
        '
        Me.Lb08.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb08.ForeColor = System.Drawing.Color.Black
        Me.Lb08.Location = New System.Drawing.Point(1131, 68)
        Me.Lb08.Name = "Lb08"
        Me.Lb08.Size = New System.Drawing.Size(68, 20)
        Me.Lb08.TabIndex = 316
        Me.Lb08.Text = "NR08"
        Me.Lb08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb09
        '
        Me.Lb09.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb09.ForeColor = System.Drawing.Color.Black
        Me.Lb09.Location = New System.Drawing.Point(1205, 68)
        Me.Lb09.Name = "Lb09"
        Me.Lb09.Size = New System.Drawing.Size(68, 20)
        Me.Lb09.TabIndex = 318
        Me.Lb09.Text = "NR09"
        Me.Lb09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb10
        '
        Me.Lb10.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb10.ForeColor = System.Drawing.Color.Black
        Me.Lb10.Location = New System.Drawing.Point(539, 120)
        Me.Lb10.Name = "Lb10"
        Me.Lb10.Size = New System.Drawing.Size(68, 20)
        Me.Lb10.TabIndex = 320
        Me.Lb10.Text = "NR10"
        Me.Lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb11
        '
        Me.Lb11.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb11.ForeColor = System.Drawing.Color.Black
        Me.Lb11.Location = New System.Drawing.Point(613, 120)
        Me.Lb11.Name = "Lb11"
        Me.Lb11.Size = New System.Drawing.Size(68, 20)
        Me.Lb11.TabIndex = 322
        Me.Lb11.Text = "NR11"
        Me.Lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb12
        '
        Me.Lb12.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb12.ForeColor = System.Drawing.Color.Black
        Me.Lb12.Location = New System.Drawing.Point(687, 120)
        Me.Lb12.Name = "Lb12"
        Me.Lb12.Size = New System.Drawing.Size(68, 20)
        Me.Lb12.TabIndex = 324
        Me.Lb12.Text = "NR12"
        Me.Lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb13
        '
        Me.Lb13.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb13.ForeColor = System.Drawing.Color.Black
        Me.Lb13.Location = New System.Drawing.Point(761, 120)
        Me.Lb13.Name = "Lb13"
        Me.Lb13.Size = New System.Drawing.Size(68, 20)
        Me.Lb13.TabIndex = 326
        Me.Lb13.Text = "NR13"
        Me.Lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb14
        '
        Me.Lb14.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb14.ForeColor = System.Drawing.Color.Black
        Me.Lb14.Location = New System.Drawing.Point(835, 120)
        Me.Lb14.Name = "Lb14"
        Me.Lb14.Size = New System.Drawing.Size(68, 20)
        Me.Lb14.TabIndex = 328
        Me.Lb14.Text = "NR14"
        Me.Lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb15
        '
        Me.Lb15.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb15.ForeColor = System.Drawing.Color.Black
        Me.Lb15.Location = New System.Drawing.Point(909, 120)
        Me.Lb15.Name = "Lb15"
        Me.Lb15.Size = New System.Drawing.Size(68, 20)
        Me.Lb15.TabIndex = 330
        Me.Lb15.Text = "NR15"
        Me.Lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb16
        '
        Me.Lb16.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb16.ForeColor = System.Drawing.Color.Black
        Me.Lb16.Location = New System.Drawing.Point(983, 120)
        Me.Lb16.Name = "Lb16"
        Me.Lb16.Size = New System.Drawing.Size(68, 20)
        Me.Lb16.TabIndex = 332
        Me.Lb16.Text = "NR16"
        Me.Lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb17
        '
        Me.Lb17.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb17.ForeColor = System.Drawing.Color.Black
        Me.Lb17.Location = New System.Drawing.Point(1057, 120)
        Me.Lb17.Name = "Lb17"
        Me.Lb17.Size = New System.Drawing.Size(68, 20)
        Me.Lb17.TabIndex = 334
        Me.Lb17.Text = "NR17"
        Me.Lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb18
        '
        Me.Lb18.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb18.ForeColor = System.Drawing.Color.Black
        Me.Lb18.Location = New System.Drawing.Point(1131, 120)
        Me.Lb18.Name = "Lb18"
        Me.Lb18.Size = New System.Drawing.Size(68, 20)
        Me.Lb18.TabIndex = 336
        Me.Lb18.Text = "NR18"
        Me.Lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb19
        '
        Me.Lb19.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb19.ForeColor = System.Drawing.Color.Black
        Me.Lb19.Location = New System.Drawing.Point(1205, 120)
        Me.Lb19.Name = "Lb19"
        Me.Lb19.Size = New System.Drawing.Size(68, 20)
        Me.Lb19.TabIndex = 338
        Me.Lb19.Text = "NR19"
        Me.Lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb20
        '
        Me.Lb20.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb20.ForeColor = System.Drawing.Color.Black
        Me.Lb20.Location = New System.Drawing.Point(539, 172)
        Me.Lb20.Name = "Lb20"
        Me.Lb20.Size = New System.Drawing.Size(68, 20)
        Me.Lb20.TabIndex = 340
        Me.Lb20.Text = "NR20"
        Me.Lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb21
        '
        Me.Lb21.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb21.ForeColor = System.Drawing.Color.Black
        Me.Lb21.Location = New System.Drawing.Point(613, 172)
        Me.Lb21.Name = "Lb21"
        Me.Lb21.Size = New System.Drawing.Size(68, 20)
        Me.Lb21.TabIndex = 342
        Me.Lb21.Text = "NR21"
        Me.Lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb22
        '
        Me.Lb22.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb22.ForeColor = System.Drawing.Color.Black
        Me.Lb22.Location = New System.Drawing.Point(687, 172)
        Me.Lb22.Name = "Lb22"
        Me.Lb22.Size = New System.Drawing.Size(68, 20)
        Me.Lb22.TabIndex = 344
        Me.Lb22.Text = "NR22"
        Me.Lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb23
        '
        Me.Lb23.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb23.ForeColor = System.Drawing.Color.Black
        Me.Lb23.Location = New System.Drawing.Point(761, 172)
        Me.Lb23.Name = "Lb23"
        Me.Lb23.Size = New System.Drawing.Size(68, 20)
        Me.Lb23.TabIndex = 346
        Me.Lb23.Text = "NR23"
        Me.Lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb24
        '
        Me.Lb24.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb24.ForeColor = System.Drawing.Color.Black
        Me.Lb24.Location = New System.Drawing.Point(835, 172)
        Me.Lb24.Name = "Lb24"
        Me.Lb24.Size = New System.Drawing.Size(68, 20)
        Me.Lb24.TabIndex = 348
        Me.Lb24.Text = "NR24"
        Me.Lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb25
        '
        Me.Lb25.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb25.ForeColor = System.Drawing.Color.Black
        Me.Lb25.Location = New System.Drawing.Point(909, 172)
        Me.Lb25.Name = "Lb25"
        Me.Lb25.Size = New System.Drawing.Size(68, 20)
        Me.Lb25.TabIndex = 350
        Me.Lb25.Text = "NR25"
        Me.Lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb26
        '
        Me.Lb26.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb26.ForeColor = System.Drawing.Color.Black
        Me.Lb26.Location = New System.Drawing.Point(983, 172)
        Me.Lb26.Name = "Lb26"
        Me.Lb26.Size = New System.Drawing.Size(68, 20)
        Me.Lb26.TabIndex = 352
        Me.Lb26.Text = "NR26"
        Me.Lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb27
        '
        Me.Lb27.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb27.ForeColor = System.Drawing.Color.Black
        Me.Lb27.Location = New System.Drawing.Point(1057, 172)
        Me.Lb27.Name = "Lb27"
        Me.Lb27.Size = New System.Drawing.Size(68, 20)
        Me.Lb27.TabIndex = 354
        Me.Lb27.Text = "NR27"
        Me.Lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb28
        '
        Me.Lb28.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb28.ForeColor = System.Drawing.Color.Black
        Me.Lb28.Location = New System.Drawing.Point(1131, 172)
        Me.Lb28.Name = "Lb28"
        Me.Lb28.Size = New System.Drawing.Size(68, 20)
        Me.Lb28.TabIndex = 356
        Me.Lb28.Text = "NR28"
        Me.Lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb29
        '
        Me.Lb29.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb29.ForeColor = System.Drawing.Color.Black
        Me.Lb29.Location = New System.Drawing.Point(1205, 172)
        Me.Lb29.Name = "Lb29"
        Me.Lb29.Size = New System.Drawing.Size(68, 20)
        Me.Lb29.TabIndex = 358
        Me.Lb29.Text = "NR29"
        Me.Lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb30
        '
        Me.Lb30.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb30.ForeColor = System.Drawing.Color.Black
        Me.Lb30.Location = New System.Drawing.Point(539, 224)
        Me.Lb30.Name = "Lb30"
        Me.Lb30.Size = New System.Drawing.Size(68, 20)
        Me.Lb30.TabIndex = 360
        Me.Lb30.Text = "NR30"
        Me.Lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb31
        '
        Me.Lb31.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb31.ForeColor = System.Drawing.Color.Black
        Me.Lb31.Location = New System.Drawing.Point(613, 224)
        Me.Lb31.Name = "Lb31"
        Me.Lb31.Size = New System.Drawing.Size(68, 20)
        Me.Lb31.TabIndex = 362
        Me.Lb31.Text = "NR31"
        Me.Lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb32
        '
        Me.Lb32.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb32.ForeColor = System.Drawing.Color.Black
        Me.Lb32.Location = New System.Drawing.Point(687, 224)
        Me.Lb32.Name = "Lb32"
        Me.Lb32.Size = New System.Drawing.Size(68, 20)
        Me.Lb32.TabIndex = 364
        Me.Lb32.Text = "NR32"
        Me.Lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb33
        '
        Me.Lb33.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb33.ForeColor = System.Drawing.Color.Black
        Me.Lb33.Location = New System.Drawing.Point(761, 224)
        Me.Lb33.Name = "Lb33"
        Me.Lb33.Size = New System.Drawing.Size(68, 20)
        Me.Lb33.TabIndex = 366
        Me.Lb33.Text = "NR33"
        Me.Lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb34
        '
        Me.Lb34.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb34.ForeColor = System.Drawing.Color.Black
        Me.Lb34.Location = New System.Drawing.Point(835, 224)
        Me.Lb34.Name = "Lb34"
        Me.Lb34.Size = New System.Drawing.Size(68, 20)
        Me.Lb34.TabIndex = 368
        Me.Lb34.Text = "NR34"
        Me.Lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb35
        '
        Me.Lb35.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb35.ForeColor = System.Drawing.Color.Black
        Me.Lb35.Location = New System.Drawing.Point(909, 224)
        Me.Lb35.Name = "Lb35"
        Me.Lb35.Size = New System.Drawing.Size(68, 20)
        Me.Lb35.TabIndex = 370
        Me.Lb35.Text = "NR35"
        Me.Lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb36
        '
        Me.Lb36.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb36.ForeColor = System.Drawing.Color.Black
        Me.Lb36.Location = New System.Drawing.Point(983, 224)
        Me.Lb36.Name = "Lb36"
        Me.Lb36.Size = New System.Drawing.Size(68, 20)
        Me.Lb36.TabIndex = 372
        Me.Lb36.Text = "NR36"
        Me.Lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb37
        '
        Me.Lb37.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb37.ForeColor = System.Drawing.Color.Black
        Me.Lb37.Location = New System.Drawing.Point(1057, 224)
        Me.Lb37.Name = "Lb37"
        Me.Lb37.Size = New System.Drawing.Size(68, 20)
        Me.Lb37.TabIndex = 374
        Me.Lb37.Text = "NR37"
        Me.Lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb38
        '
        Me.Lb38.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb38.ForeColor = System.Drawing.Color.Black
        Me.Lb38.Location = New System.Drawing.Point(1131, 224)
        Me.Lb38.Name = "Lb38"
        Me.Lb38.Size = New System.Drawing.Size(68, 20)
        Me.Lb38.TabIndex = 376
        Me.Lb38.Text = "NR38"
        Me.Lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb39
        '
        Me.Lb39.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb39.ForeColor = System.Drawing.Color.Black
        Me.Lb39.Location = New System.Drawing.Point(1205, 224)
        Me.Lb39.Name = "Lb39"
        Me.Lb39.Size = New System.Drawing.Size(68, 20)
        Me.Lb39.TabIndex = 378
        Me.Lb39.Text = "NR39"
        Me.Lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb40
        '
        Me.Lb40.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb40.ForeColor = System.Drawing.Color.Black
        Me.Lb40.Location = New System.Drawing.Point(539, 276)
        Me.Lb40.Name = "Lb40"
        Me.Lb40.Size = New System.Drawing.Size(68, 20)
        Me.Lb40.TabIndex = 380
        Me.Lb40.Text = "NR40"
        Me.Lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb41
        '
        Me.Lb41.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb41.ForeColor = System.Drawing.Color.Black
        Me.Lb41.Location = New System.Drawing.Point(613, 276)
        Me.Lb41.Name = "Lb41"
        Me.Lb41.Size = New System.Drawing.Size(68, 20)
        Me.Lb41.TabIndex = 382
        Me.Lb41.Text = "NR41"
        Me.Lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb42
        '
        Me.Lb42.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb42.ForeColor = System.Drawing.Color.Black
        Me.Lb42.Location = New System.Drawing.Point(687, 276)
        Me.Lb42.Name = "Lb42"
        Me.Lb42.Size = New System.Drawing.Size(68, 20)
        Me.Lb42.TabIndex = 384
        Me.Lb42.Text = "NR42"
        Me.Lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb43
        '
        Me.Lb43.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb43.ForeColor = System.Drawing.Color.Black
        Me.Lb43.Location = New System.Drawing.Point(761, 276)
        Me.Lb43.Name = "Lb43"
        Me.Lb43.Size = New System.Drawing.Size(68, 20)
        Me.Lb43.TabIndex = 386
        Me.Lb43.Text = "NR43"
        Me.Lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb44
        '
        Me.Lb44.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb44.ForeColor = System.Drawing.Color.Black
        Me.Lb44.Location = New System.Drawing.Point(835, 276)
        Me.Lb44.Name = "Lb44"
        Me.Lb44.Size = New System.Drawing.Size(68, 20)
        Me.Lb44.TabIndex = 388
        Me.Lb44.Text = "NR44"
        Me.Lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb45
        '
        Me.Lb45.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb45.ForeColor = System.Drawing.Color.Black
        Me.Lb45.Location = New System.Drawing.Point(909, 276)
        Me.Lb45.Name = "Lb45"
        Me.Lb45.Size = New System.Drawing.Size(68, 20)
        Me.Lb45.TabIndex = 390
        Me.Lb45.Text = "NR45"
        Me.Lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb46
        '
        Me.Lb46.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb46.ForeColor = System.Drawing.Color.Black
        Me.Lb46.Location = New System.Drawing.Point(983, 276)
        Me.Lb46.Name = "Lb46"
        Me.Lb46.Size = New System.Drawing.Size(68, 20)
        Me.Lb46.TabIndex = 392
        Me.Lb46.Text = "NR46"
        Me.Lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb47
        '
        Me.Lb47.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb47.ForeColor = System.Drawing.Color.Black
        Me.Lb47.Location = New System.Drawing.Point(1057, 276)
        Me.Lb47.Name = "Lb47"
        Me.Lb47.Size = New System.Drawing.Size(68, 20)
        Me.Lb47.TabIndex = 394
        Me.Lb47.Text = "NR47"
        Me.Lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb48
        '
        Me.Lb48.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb48.ForeColor = System.Drawing.Color.Black
        Me.Lb48.Location = New System.Drawing.Point(1131, 276)
        Me.Lb48.Name = "Lb48"
        Me.Lb48.Size = New System.Drawing.Size(68, 20)
        Me.Lb48.TabIndex = 396
        Me.Lb48.Text = "NR48"
        Me.Lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb49
        '
        Me.Lb49.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb49.ForeColor = System.Drawing.Color.Black
        Me.Lb49.Location = New System.Drawing.Point(1205, 276)
        Me.Lb49.Name = "Lb49"
        Me.Lb49.Size = New System.Drawing.Size(68, 20)
        Me.Lb49.TabIndex = 398
        Me.Lb49.Text = "NR49"
        Me.Lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb50
        '
        Me.Lb50.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb50.ForeColor = System.Drawing.Color.Black
        Me.Lb50.Location = New System.Drawing.Point(539, 328)
        Me.Lb50.Name = "Lb50"
        Me.Lb50.Size = New System.Drawing.Size(68, 20)
        Me.Lb50.TabIndex = 400
        Me.Lb50.Text = "NR50"
        Me.Lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb51
        '
        Me.Lb51.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb51.ForeColor = System.Drawing.Color.Black
        Me.Lb51.Location = New System.Drawing.Point(613, 328)
        Me.Lb51.Name = "Lb51"
        Me.Lb51.Size = New System.Drawing.Size(68, 20)
        Me.Lb51.TabIndex = 402
        Me.Lb51.Text = "NR51"
        Me.Lb51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb52
        '
        Me.Lb52.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb52.ForeColor = System.Drawing.Color.Black
        Me.Lb52.Location = New System.Drawing.Point(687, 328)
        Me.Lb52.Name = "Lb52"
        Me.Lb52.Size = New System.Drawing.Size(68, 20)
        Me.Lb52.TabIndex = 404
        Me.Lb52.Text = "NR52"
        Me.Lb52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb53
        '
        Me.Lb53.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb53.ForeColor = System.Drawing.Color.Black
        Me.Lb53.Location = New System.Drawing.Point(761, 328)
        Me.Lb53.Name = "Lb53"
        Me.Lb53.Size = New System.Drawing.Size(68, 20)
        Me.Lb53.TabIndex = 406
        Me.Lb53.Text = "NR53"
        Me.Lb53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb54
        '
        Me.Lb54.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb54.ForeColor = System.Drawing.Color.Black
        Me.Lb54.Location = New System.Drawing.Point(835, 328)
        Me.Lb54.Name = "Lb54"
        Me.Lb54.Size = New System.Drawing.Size(68, 20)
        Me.Lb54.TabIndex = 408
        Me.Lb54.Text = "NR54"
        Me.Lb54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb55
        '
        Me.Lb55.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb55.ForeColor = System.Drawing.Color.Black
        Me.Lb55.Location = New System.Drawing.Point(909, 328)
        Me.Lb55.Name = "Lb55"
        Me.Lb55.Size = New System.Drawing.Size(68, 20)
        Me.Lb55.TabIndex = 410
        Me.Lb55.Text = "NR55"
        Me.Lb55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb56
        '
        Me.Lb56.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb56.ForeColor = System.Drawing.Color.Black
        Me.Lb56.Location = New System.Drawing.Point(983, 328)
        Me.Lb56.Name = "Lb56"
        Me.Lb56.Size = New System.Drawing.Size(68, 20)
        Me.Lb56.TabIndex = 412
        Me.Lb56.Text = "NR56"
        Me.Lb56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb57
        '
        Me.Lb57.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb57.ForeColor = System.Drawing.Color.Black
        Me.Lb57.Location = New System.Drawing.Point(1057, 328)
        Me.Lb57.Name = "Lb57"
        Me.Lb57.Size = New System.Drawing.Size(68, 20)
        Me.Lb57.TabIndex = 414
        Me.Lb57.Text = "NR57"
        Me.Lb57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb58
        '
        Me.Lb58.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb58.ForeColor = System.Drawing.Color.Black
        Me.Lb58.Location = New System.Drawing.Point(1131, 328)
        Me.Lb58.Name = "Lb58"
        Me.Lb58.Size = New System.Drawing.Size(68, 20)
        Me.Lb58.TabIndex = 416
        Me.Lb58.Text = "NR58"
        Me.Lb58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb59
        '
        Me.Lb59.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb59.ForeColor = System.Drawing.Color.Black
        Me.Lb59.Location = New System.Drawing.Point(1205, 328)
        Me.Lb59.Name = "Lb59"
        Me.Lb59.Size = New System.Drawing.Size(68, 20)
        Me.Lb59.TabIndex = 418
        Me.Lb59.Text = "NR59"
        Me.Lb59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb60
        '
        Me.Lb60.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb60.ForeColor = System.Drawing.Color.Black
        Me.Lb60.Location = New System.Drawing.Point(539, 380)
        Me.Lb60.Name = "Lb60"
        Me.Lb60.Size = New System.Drawing.Size(68, 20)
        Me.Lb60.TabIndex = 420
        Me.Lb60.Text = "NR60"
        Me.Lb60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb61
        '
        Me.Lb61.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb61.ForeColor = System.Drawing.Color.Black
        Me.Lb61.Location = New System.Drawing.Point(613, 380)
        Me.Lb61.Name = "Lb61"
        Me.Lb61.Size = New System.Drawing.Size(68, 20)
        Me.Lb61.TabIndex = 422
        Me.Lb61.Text = "NR61"
        Me.Lb61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb62
        '
        Me.Lb62.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb62.ForeColor = System.Drawing.Color.Black
        Me.Lb62.Location = New System.Drawing.Point(687, 380)
        Me.Lb62.Name = "Lb62"
        Me.Lb62.Size = New System.Drawing.Size(68, 20)
        Me.Lb62.TabIndex = 424
        Me.Lb62.Text = "NR62"
        Me.Lb62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb63
        '
        Me.Lb63.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb63.ForeColor = System.Drawing.Color.Black
        Me.Lb63.Location = New System.Drawing.Point(761, 380)
        Me.Lb63.Name = "Lb63"
        Me.Lb63.Size = New System.Drawing.Size(68, 20)
        Me.Lb63.TabIndex = 426
        Me.Lb63.Text = "NR63"
        Me.Lb63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb64
        '
        Me.Lb64.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb64.ForeColor = System.Drawing.Color.Black
        Me.Lb64.Location = New System.Drawing.Point(835, 380)
        Me.Lb64.Name = "Lb64"
        Me.Lb64.Size = New System.Drawing.Size(68, 20)
        Me.Lb64.TabIndex = 428
        Me.Lb64.Text = "NR64"
        Me.Lb64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lb65
        '
        Me.Lb65.BackColor = System.Drawing.Color.LawnGreen
        Me.Lb65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
