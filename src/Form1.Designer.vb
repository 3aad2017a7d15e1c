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
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel43 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel44 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel45 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel46 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel48 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel51 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel52 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel53 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel54 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel55 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel56 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel57 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel65 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel64 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel63 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel62 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel61 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel60 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel59 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel58 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(220, 150)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "dji.go.v4_4.2.24.APK"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(220, 200)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "dji.go.v4_4.3.2.APK"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(220, 225)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "dji.go.v4_4.3.4.APK"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(220, 250)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "dji.go.v4_4.3.8.APK"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(220, 273)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "dji.go.v4_4.3.10.APK"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(220, 298)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel6.TabIndex = 5
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "dji.go.v4_4.3.11.APK"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(220, 326)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel7.TabIndex = 6
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "dji.go.v4_4.3.12.APK"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(220, 351)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel8.TabIndex = 7
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "dji.go.v4_4.3.14.APK"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(220, 376)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel9.TabIndex = 8
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "dji.go.v4_4.3.16.APK"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.Location = New System.Drawing.Point(220, 426)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel10.TabIndex = 9
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "dji.go.v4_4.3.24.APK"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel11.Location = New System.Drawing.Point(220, 451)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel11.TabIndex = 10
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "dji.go.v4_4.3.25.APK"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel12.Location = New System.Drawing.Point(220, 478)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel12.TabIndex = 11
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "dji.go.v4_4.3.28.APK"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel13.Location = New System.Drawing.Point(220, 503)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel13.TabIndex = 12
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "dji.go.v4_4.3.32.APK"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel14.Location = New System.Drawing.Point(220, 175)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(168, 25)
        Me.LinkLabel14.TabIndex = 13
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "dji.go.v4_4.3.APK"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 684)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(549, 84)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "All files have been taken from APKMirror/APK4FUN for your convenience, please fee" &
    "l free to scan them for viruses, if there are any other files you would like add" &
    "ing let me know" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel19.Location = New System.Drawing.Point(6, 618)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(253, 66)
        Me.LinkLabel19.TabIndex = 21
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "Please sub to my Youtube Channel"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel20.Location = New System.Drawing.Point(6, 76)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel20.TabIndex = 22
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "dji.go.v4-4.0.2.APK"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel21.Location = New System.Drawing.Point(6, 101)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel21.TabIndex = 23
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "dji.go.v4-4.0.3.APK"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel22.Location = New System.Drawing.Point(6, 150)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel22.TabIndex = 24
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "dji.go.v4-4.0.5.APK"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel23.Location = New System.Drawing.Point(6, 225)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel23.TabIndex = 25
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "dji.go.v4-4.1.0.APK"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel24.Location = New System.Drawing.Point(6, 250)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel24.TabIndex = 26
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "dji.go.v4-4.1.2.APK"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.AutoSize = True
        Me.LinkLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel25.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel25.Location = New System.Drawing.Point(6, 273)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel25.TabIndex = 27
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "dji.go.v4-4.1.3.APK"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.AutoSize = True
        Me.LinkLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel26.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel26.Location = New System.Drawing.Point(6, 298)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel26.TabIndex = 28
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "dji.go.v4-4.1.5.APK"
        '
        'LinkLabel27
        '
        Me.LinkLabel27.AutoSize = True
        Me.LinkLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel27.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel27.Location = New System.Drawing.Point(6, 323)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel27.TabIndex = 29
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "dji.go.v4-4.1.9.APK"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.AutoSize = True
        Me.LinkLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel28.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel28.Location = New System.Drawing.Point(6, 351)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel28.TabIndex = 30
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "dji.go.v4-4.1.10.APK"
        '
        'LinkLabel29
        '
        Me.LinkLabel29.AutoSize = True
        Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel29.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel29.Location = New System.Drawing.Point(6, 401)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel29.TabIndex = 31
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "dji.go.v4-4.1.15.APK"
        '
        'LinkLabel30
        '
        Me.LinkLabel30.AutoSize = True
        Me.LinkLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel30.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel30.Location = New System.Drawing.Point(6, 426)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel30.TabIndex = 32
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "dji.go.v4-4.1.18.APK"
        '
        'LinkLabel31
        '
        Me.LinkLabel31.AutoSize = True
        Me.LinkLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel31.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel31.Location = New System.Drawing.Point(6, 478)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel31.TabIndex = 33
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "dji.go.v4-4.2.4.APK"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.AutoSize = True
        Me.LinkLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel32.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel32.Location = New System.Drawing.Point(6, 503)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel32.TabIndex = 34
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "dji.go.v4-4.2.6.APK"
        '
        'LinkLabel33
        '
        Me.LinkLabel33.AutoSize = True
        Me.LinkLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel33.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel33.Location = New System.Drawing.Point(6, 528)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel33.TabIndex = 35
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "dji.go.v4-4.2.8.APK"
        '
        'LinkLabel34
        '
        Me.LinkLabel34.AutoSize = True
        Me.LinkLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel34.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel34.Location = New System.Drawing.Point(220, 51)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel34.TabIndex = 36
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "dji.go.v4-4.2.12.APK"
        '
        'LinkLabel35
        '
        Me.LinkLabel35.AutoSize = True
        Me.LinkLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel35.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel35.Location = New System.Drawing.Point(220, 26)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel35.TabIndex = 37
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "dji.go.v4-4.2.14.APK"
        '
        'LinkLabel36
        '
        Me.LinkLabel36.AutoSize = True
        Me.LinkLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel36.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel36.Location = New System.Drawing.Point(220, 76)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel36.TabIndex = 38
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "dji.go.v4-4.2.16.APK"
        '
        'LinkLabel37
        '
        Me.LinkLabel37.AutoSize = True
        Me.LinkLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel37.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel37.Location = New System.Drawing.Point(220, 125)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel37.TabIndex = 39
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "dji.go.v4-4.2.21.APK"
        '
        'LinkLabel39
        '
        Me.LinkLabel39.AutoSize = True
        Me.LinkLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel39.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel39.Location = New System.Drawing.Point(220, 401)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(191, 25)
        Me.LinkLabel39.TabIndex = 41
        Me.LinkLabel39.TabStop = True
        Me.LinkLabel39.Text = "dji.go.v4-4.3.20.APK"
        '
        'LinkLabel40
        '
        Me.LinkLabel40.AutoSize = True
        Me.LinkLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel40.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel40.Location = New System.Drawing.Point(6, 200)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(180, 25)
        Me.LinkLabel40.TabIndex = 43
        Me.LinkLabel40.TabStop = True
        Me.LinkLabel40.Text = "dji.go.v4-4.0.7.APK"
        '
        'LinkLabel41
        '
        Me.LinkLabel41.AutoSize = True
        Me.LinkLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel41.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel41.Location = New System.Drawing.Point(6, 451)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel41.TabIndex = 44
        Me.LinkLabel41.TabStop = True
        Me.LinkLabel41.Text = "dji.go.v4_4.1.22.APK"
        '
        'LinkLabel38
        '
        Me.LinkLabel38.AutoSize = True
        Me.LinkLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel38.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel38.Location = New System.Drawing.Point(220, 101)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel38.TabIndex = 45
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "dji.go.v4_4.2.20.APK"
        '
        'LinkLabel42
        '
        Me.LinkLabel42.AutoSize = True
        Me.LinkLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel42.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel42.Location = New System.Drawing.Point(6, 26)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel42.TabIndex = 46
        Me.LinkLabel42.TabStop = True
        Me.LinkLabel42.Text = "dji.go.v4_4.0.0.APK"
        '
        'LinkLabel43
        '
        Me.LinkLabel43.AutoSize = True
        Me.LinkLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel43.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel43.Location = New System.Drawing.Point(6, 125)
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel43.TabIndex = 48
        Me.LinkLabel43.TabStop = True
        Me.LinkLabel43.Text = "dji.go.v4_4.0.4.APK"
        '
        'LinkLabel44
        '
        Me.LinkLabel44.AutoSize = True
        Me.LinkLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel44.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel44.Location = New System.Drawing.Point(6, 51)
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel44.TabIndex = 49
        Me.LinkLabel44.TabStop = True
        Me.LinkLabel44.Text = "dji.go.v4_4.0.1.APK"
        '
        'LinkLabel45
        '
        Me.LinkLabel45.AutoSize = True
        Me.LinkLabel45.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel45.Location = New System.Drawing.Point(25, 403)
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.Size = New System.Drawing.Size(0, 17)
        Me.LinkLabel45.TabIndex = 50
        '
        'LinkLabel46
        '
        Me.LinkLabel46.AutoSize = True
        Me.LinkLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel46.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel46.Location = New System.Drawing.Point(6, 376)
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.Size = New System.Drawing.Size(195, 25)
        Me.LinkLabel46.TabIndex = 51
        Me.LinkLabel46.TabStop = True
        Me.LinkLabel46.Text = "dji.go.v4_4.1.14.APK"
        '
        'LinkLabel47
        '
        Me.LinkLabel47.AutoSize = True
        Me.LinkLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel47.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel47.Location = New System.Drawing.Point(6, 175)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(184, 25)
        Me.LinkLabel47.TabIndex = 52
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "dji.go.v4_4.0.6.APK"
        '
        'LinkLabel48
        '
        Me.LinkLabel48.AutoSize = True
        Me.LinkLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel48.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel48.Location = New System.Drawing.Point(6, 43)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel48.TabIndex = 54
        Me.LinkLabel48.TabStop = True
        Me.LinkLabel48.Text = "dji.go.v5_1.0.2.apk"
        '
        'LinkLabel49
        '
        Me.LinkLabel49.AutoSize = True
        Me.LinkLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel49.Location = New System.Drawing.Point(6, 68)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel49.TabIndex = 55
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "dji.go.v5_1.0.3.apk"
        '
        'LinkLabel50
        '
        Me.LinkLabel50.AutoSize = True
        Me.LinkLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel50.Location = New System.Drawing.Point(6, 118)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel50.TabIndex = 56
        Me.LinkLabel50.TabStop = True
        Me.LinkLabel50.Text = "dji.go.v5_1.0.4.apk"
        '
        'LinkLabel51
        '
        Me.LinkLabel51.AutoSize = True
        Me.LinkLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel51.Location = New System.Drawing.Point(6, 93)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel51.TabIndex = 57
        Me.LinkLabel51.TabStop = True
        Me.LinkLabel51.Text = "dji.go.v5_1.0.6.apk"
        '
        'LinkLabel52
        '
        Me.LinkLabel52.AutoSize = True
        Me.LinkLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel52.Location = New System.Drawing.Point(6, 143)
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel52.TabIndex = 58
        Me.LinkLabel52.TabStop = True
        Me.LinkLabel52.Text = "dji.go.v5_1.0.8.apk"
        '
        'LinkLabel53
        '
        Me.LinkLabel53.AutoSize = True
        Me.LinkLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel53.Location = New System.Drawing.Point(6, 168)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel53.TabIndex = 59
        Me.LinkLabel53.TabStop = True
        Me.LinkLabel53.Text = "dji.go.v5_1.1.0.apk"
        '
        'LinkLabel54
        '
        Me.LinkLabel54.AutoSize = True
        Me.LinkLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel54.Location = New System.Drawing.Point(6, 193)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel54.TabIndex = 60
        Me.LinkLabel54.TabStop = True
        Me.LinkLabel54.Text = "dji.go.v5_1.1.2.apk"
        '
        'LinkLabel55
        '
        Me.LinkLabel55.AutoSize = True
        Me.LinkLabel55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel55.Location = New System.Drawing.Point(6, 218)
        Me.LinkLabel55.Name = "LinkLabel55"
        Me.LinkLabel55.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel55.TabIndex = 61
        Me.LinkLabel55.TabStop = True
        Me.LinkLabel55.Text = "dji.go.v5_1.1.4.apk"
        '
        'LinkLabel56
        '
        Me.LinkLabel56.AutoSize = True
        Me.LinkLabel56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel56.Location = New System.Drawing.Point(6, 243)
        Me.LinkLabel56.Name = "LinkLabel56"
        Me.LinkLabel56.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel56.TabIndex = 62
        Me.LinkLabel56.TabStop = True
        Me.LinkLabel56.Text = "dji.go.v5_1.1.5.apk"
        '
        'LinkLabel57
        '
        Me.LinkLabel57.AutoSize = True
        Me.LinkLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel57.Location = New System.Drawing.Point(6, 268)
        Me.LinkLabel57.Name = "LinkLabel57"
        Me.LinkLabel57.Size = New System.Drawing.Size(165, 24)
        Me.LinkLabel57.TabIndex = 63
        Me.LinkLabel57.TabStop = True
        Me.LinkLabel57.Text = "dji.go.v5_1.1.6.apk"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel65)
        Me.GroupBox1.Controls.Add(Me.LinkLabel64)
        Me.GroupBox1.Controls.Add(Me.LinkLabel63)
        Me.GroupBox1.Controls.Add(Me.LinkLabel62)
        Me.GroupBox1.Controls.Add(Me.LinkLabel61)
        Me.GroupBox1.Controls.Add(Me.LinkLabel60)
        Me.GroupBox1.Controls.Add(Me.LinkLabel57)
        Me.GroupBox1.Controls.Add(Me.LinkLabel48)
        Me.GroupBox1.Controls.Add(Me.LinkLabel49)
        Me.GroupBox1.Controls.Add(Me.LinkLabel50)
        Me.GroupBox1.Controls.Add(Me.LinkLabel51)
        Me.GroupBox1.Controls.Add(Me.LinkLabel52)
        Me.GroupBox1.Controls.Add(Me.LinkLabel53)
        Me.GroupBox1.Controls.Add(Me.LinkLabel54)
        Me.GroupBox1.Controls.Add(Me.LinkLabel55)
        Me.GroupBox1.Controls.Add(Me.LinkLabel56)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(461, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 451)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DJI FLY APK'S"
        '
        'LinkLabel65
        '
        Me.LinkLabel65.AutoSize = True
        Me.LinkLabel65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel65.Location = New System.Drawing.Point(6, 417)
        Me.LinkLabel65.Name = "LinkLabel65"
        Me.LinkLabel65.Size = New System.Drawing.Size(175, 25)
        Me.LinkLabel65.TabIndex = 69
        Me.LinkLabel65.TabStop = True
        Me.LinkLabel65.Text = "dji.go.v5_1.2.2.apk"
        '
        'LinkLabel64
        '
        Me.LinkLabel64.AutoSize = True
        Me.LinkLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel64.Location = New System.Drawing.Point(6, 392)
        Me.LinkLabel64.Name = "LinkLabel64"
        Me.LinkLabel64.Size = New System.Drawing.Size(175, 25)
        Me.LinkLabel64.TabIndex = 68
        Me.LinkLabel64.TabStop = True
        Me.LinkLabel64.Text = "dji.go.v5_1.2.1.apk"
        '
        'LinkLabel63
        '
        Me.LinkLabel63.AutoSize = True
        Me.LinkLabel63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel63.Location = New System.Drawing.Point(5, 367)
        Me.LinkLabel63.Name = "LinkLabel63"
        Me.LinkLabel63.Size = New System.Drawing.Size(175, 25)
        Me.LinkLabel63.TabIndex = 67
        Me.LinkLabel63.TabStop = True
        Me.LinkLabel63.Text = "dji.go.v5_1.2.0.apk"
        '
        'LinkLabel62
        '
        Me.LinkLabel62.AutoSize = True
        Me.LinkLabel62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel62.Location = New System.Drawing.Point(5, 342)
        Me.LinkLabel62.Name = "LinkLabel62"
        Me.LinkLabel62.Size = New System.Drawing.Size(186, 25)
        Me.LinkLabel62.TabIndex = 66
        Me.LinkLabel62.TabStop = True
        Me.LinkLabel62.Text = "dji.go.v5_1.1.10.apk"
        '
        'LinkLabel61
        '
        Me.LinkLabel61.AutoSize = True
        Me.LinkLabel61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel61.Location = New System.Drawing.Point(5, 317)
        Me.LinkLabel61.Name = "LinkLabel61"
        Me.LinkLabel61.Size = New System.Drawing.Size(175, 25)
        Me.LinkLabel61.TabIndex = 65
        Me.LinkLabel61.TabStop = True
        Me.LinkLabel61.Text = "dji.go.v5_1.1.9.apk"
        '
        'LinkLabel60
        '
        Me.LinkLabel60.AutoSize = True
        Me.LinkLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel60.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel60.Location = New System.Drawing.Point(5, 292)
        Me.LinkLabel60.Name = "LinkLabel60"
        Me.LinkLabel60.Size = New System.Drawing.Size(175, 25)
        Me.LinkLabel60.TabIndex = 64
        Me.LinkLabel60.TabStop = True
        Me.LinkLabel60.Text = "dji.go.v5_1.1.8.apk"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel59)
        Me.GroupBox2.Controls.Add(Me.LinkLabel58)
        Me.GroupBox2.Controls.Add(Me.LinkLabel35)
        Me.GroupBox2.Controls.Add(Me.LinkLabel34)
        Me.GroupBox2.Controls.Add(Me.LinkLabel46)
        Me.GroupBox2.Controls.Add(Me.LinkLabel33)
        Me.GroupBox2.Controls.Add(Me.LinkLabel41)
        Me.GroupBox2.Controls.Add(Me.LinkLabel32)
        Me.GroupBox2.Controls.Add(Me.LinkLabel47)
        Me.GroupBox2.Controls.Add(Me.LinkLabel31)
        Me.GroupBox2.Controls.Add(Me.LinkLabel36)
        Me.GroupBox2.Controls.Add(Me.LinkLabel38)
        Me.GroupBox2.Controls.Add(Me.LinkLabel40)
        Me.GroupBox2.Controls.Add(Me.LinkLabel30)
        Me.GroupBox2.Controls.Add(Me.LinkLabel37)
        Me.GroupBox2.Controls.Add(Me.LinkLabel29)
        Me.GroupBox2.Controls.Add(Me.LinkLabel43)
        Me.GroupBox2.Controls.Add(Me.LinkLabel44)
        Me.GroupBox2.Controls.Add(Me.LinkLabel1)
        Me.GroupBox2.Controls.Add(Me.LinkLabel28)
        Me.GroupBox2.Controls.Add(Me.LinkLabel14)
        Me.GroupBox2.Controls.Add(Me.LinkLabel27)
        Me.GroupBox2.Controls.Add(Me.LinkLabel42)
        Me.GroupBox2.Controls.Add(Me.LinkLabel26)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.LinkLabel25)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel24)
        Me.GroupBox2.Controls.Add(Me.LinkLabel4)
        Me.GroupBox2.Controls.Add(Me.LinkLabel23)
        Me.GroupBox2.Controls.Add(Me.LinkLabel39)
        Me.GroupBox2.Controls.Add(Me.LinkLabel5)
        Me.GroupBox2.Controls.Add(Me.LinkLabel6)
        Me.GroupBox2.Controls.Add(Me.LinkLabel7)
        Me.GroupBox2.Controls.Add(Me.LinkLabel8)
        Me.GroupBox2.Controls.Add(Me.LinkLabel22)
        Me.GroupBox2.Controls.Add(Me.LinkLabel9)
        Me.GroupBox2.Controls.Add(Me.LinkLabel10)
        Me.GroupBox2.Controls.Add(Me.LinkLabel11)
        Me.GroupBox2.Controls.Add(Me.LinkLabel21)
        Me.GroupBox2.Controls.Add(Me.LinkLabel12)
        Me.GroupBox2.Controls.Add(Me.LinkLabel20)
        Me.GroupBox2.Controls.Add(Me.LinkLabel13)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(421, 606)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DJI GO4 APK"
        '
        'LinkLabel59
        '
        Me.LinkLabel59.AutoSize = True
        Me.LinkLabel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel59.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel59.Location = New System.Drawing.Point(220, 553)
        Me.LinkLabel59.Name = "LinkLabel59"
        Me.LinkLabel59.Size = New System.Drawing.Size(189, 25)
        Me.LinkLabel59.TabIndex = 54
        Me.LinkLabel59.TabStop = True
        Me.LinkLabel59.Text = "dji.go.v4 4.3.37.APK"
        '
        'LinkLabel58
        '
        Me.LinkLabel58.AutoSize = True
        Me.LinkLabel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel58.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel58.Location = New System.Drawing.Point(220, 528)
        Me.LinkLabel58.Name = "LinkLabel58"
        Me.LinkLabel58.Size = New System.Drawing.Size(189, 25)
        Me.LinkLabel58.TabIndex = 53
        Me.LinkLabel58.TabStop = True
        Me.LinkLabel58.Text = "dji.go.v4 4.3.36.APK"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 793)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel45)
        Me.Controls.Add(Me.LinkLabel19)
        Me.Controls.Add(Me.Label3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(820, 840)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(820, 840)
        Me.Name = "Form1"
        Me.Text = "APK Download V.6 by jalneria"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    Friend WithEvents LinkLabel6 As LinkLabel
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents LinkLabel8 As LinkLabel
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents LinkLabel10 As LinkLabel
    Friend WithEvents LinkLabel11 As LinkLabel
    Friend WithEvents LinkLabel12 As LinkLabel
    Friend WithEvents LinkLabel13 As LinkLabel
    Friend WithEvents LinkLabel14 As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents LinkLabel19 As LinkLabel
    Friend WithEvents LinkLabel20 As LinkLabel
    Friend WithEvents LinkLabel21 As LinkLabel
    Friend WithEvents LinkLabel22 As LinkLabel
    Friend WithEvents LinkLabel23 As LinkLabel
    Friend WithEvents LinkLabel24 As LinkLabel
    Friend WithEvents LinkLabel25 As LinkLabel
    Friend WithEvents LinkLabel26 As LinkLabel
    Friend WithEvents LinkLabel27 As LinkLabel
    Friend WithEvents LinkLabel28 As LinkLabel
    Friend WithEvents LinkLabel29 As LinkLabel
    Friend WithEvents LinkLabel30 As LinkLabel
    Friend WithEvents LinkLabel31 As LinkLabel
    Friend WithEvents LinkLabel32 As LinkLabel
    Friend WithEvents LinkLabel33 As LinkLabel
    Friend WithEvents LinkLabel34 As LinkLabel
    Friend WithEvents LinkLabel35 As LinkLabel
    Friend WithEvents LinkLabel36 As LinkLabel
    Friend WithEvents LinkLabel37 As LinkLabel
    Friend WithEvents LinkLabel39 As LinkLabel
    Friend WithEvents LinkLabel40 As LinkLabel
    Friend WithEvents LinkLabel41 As LinkLabel
    Friend WithEvents LinkLabel38 As LinkLabel
    Friend WithEvents LinkLabel42 As LinkLabel
    Friend WithEvents LinkLabel43 As LinkLabel
    Friend WithEvents LinkLabel44 As LinkLabel
    Friend WithEvents LinkLabel45 As LinkLabel
    Friend WithEvents LinkLabel46 As LinkLabel
    Friend WithEvents LinkLabel47 As LinkLabel
    Friend WithEvents LinkLabel48 As LinkLabel
    Friend WithEvents LinkLabel49 As LinkLabel
    Friend WithEvents LinkLabel50 As LinkLabel
    Friend WithEvents LinkLabel51 As LinkLabel
    Friend WithEvents LinkLabel52 As LinkLabel
    Friend WithEvents LinkLabel53 As LinkLabel
    Friend WithEvents LinkLabel54 As LinkLabel
    Friend WithEvents LinkLabel55 As LinkLabel
    Friend WithEvents LinkLabel56 As LinkLabel
    Friend WithEvents LinkLabel57 As LinkLabel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LinkLabel59 As LinkLabel
    Friend WithEvents LinkLabel58 As LinkLabel
    Friend WithEvents LinkLabel65 As LinkLabel
    Friend WithEvents LinkLabel64 As LinkLabel
    Friend WithEvents LinkLabel63 As LinkLabel
    Friend WithEvents LinkLabel62 As LinkLabel
    Friend WithEvents LinkLabel61 As LinkLabel
    Friend WithEvents LinkLabel60 As LinkLabel
End Class
