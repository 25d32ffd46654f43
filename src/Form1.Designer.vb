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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.logo = New System.Windows.Forms.Label()
        Me.ver = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hr = New System.Windows.Forms.RadioButton()
        Me.down = New System.Windows.Forms.Label()
        Me.min = New System.Windows.Forms.RadioButton()
        Me.sec = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.st = New System.Windows.Forms.Button()
        Me.rt = New System.Windows.Forms.Button()
        Me.lt = New System.Windows.Forms.Button()
        Me.ht = New System.Windows.Forms.Button()
        Me.et = New System.Windows.Forms.Button()
        Me.shut = New System.Windows.Forms.Timer(Me.components)
        Me.restart = New System.Windows.Forms.Timer(Me.components)
        Me.logoff = New System.Windows.Forms.Timer(Me.components)
        Me.hibernate = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rlt = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.clot = New System.Windows.Forms.Button()
        Me.cslt = New System.Windows.Forms.Button()
        Me.cht = New System.Windows.Forms.Button()
        Me.clt = New System.Windows.Forms.Button()
        Me.crt = New System.Windows.Forms.Button()
        Me.cst = New System.Windows.Forms.Button()
        Me.h = New System.Windows.Forms.TextBox()
        Me.m = New System.Windows.Forms.TextBox()
        Me.s = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.sleep = New System.Windows.Forms.Timer(Me.components)
        Me.lock = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cs = New System.Windows.Forms.PictureBox()
        Me.ts = New System.Windows.Forms.PictureBox()
        Me.timer = New System.Windows.Forms.PictureBox()
        Me.clkp = New System.Windows.Forms.Panel()
        Me.h24 = New System.Windows.Forms.RadioButton()
        Me.h12 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.wn = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cltime = New System.Windows.Forms.Timer(Me.components)
        Me.cstime = New System.Windows.Forms.Timer(Me.components)
        Me.crtime = New System.Windows.Forms.Timer(Me.components)
        Me.cloff = New System.Windows.Forms.Timer(Me.components)
        Me.chtime = New System.Windows.Forms.Timer(Me.components)
        Me.csleep = New System.Windows.Forms.Timer(Me.components)
        Me.minimise = New System.Windows.Forms.Timer(Me.components)
        Me.AbortProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.cs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.clkp.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(1, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(484, 94)
        Me.Label1.TabIndex = 0
        '
        'logo
        '
        Me.logo.AutoSize = True
        Me.logo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.logo.Font = New System.Drawing.Font("Adobe Gothic Std B", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.logo.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.logo.Location = New System.Drawing.Point(100, 9)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(165, 40)
        Me.logo.TabIndex = 4
        Me.logo.Text = "Shutisstor"
        '
        'ver
        '
        Me.ver.AutoSize = True
        Me.ver.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ver.Font = New System.Drawing.Font("Adobe Gothic Std B", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ver.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.ver.Location = New System.Drawing.Point(138, 49)
        Me.ver.Name = "ver"
        Me.ver.Size = New System.Drawing.Size(80, 24)
        Me.ver.TabIndex = 5
        Me.ver.Text = "V 14.1.2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Font = New System.Drawing.Font("Adobe Gothic Std B", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Label2.Location = New System.Drawing.Point(136, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 24)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Select The timing Option"
        '
        'hr
        '
        Me.hr.AutoSize = True
        Me.hr.BackColor = System.Drawing.Color.LightSeaGreen
        Me.hr.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hr.ForeColor = System.Drawing.Color.White
        Me.hr.Location = New System.Drawing.Point(15, 195)
        Me.hr.Name = "hr"
        Me.hr.Size = New System.Drawing.Size(92, 28)
        Me.hr.TabIndex = 10
        Me.hr.TabStop = True
        Me.hr.Text = "HOUR"
        Me.ToolTip1.SetToolTip(Me.hr, "Only upto 12 Hours allowed")
        Me.hr.UseVisualStyleBackColor = False
        '
        'down
        '
        Me.down.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.down.AutoSize = True
        Me.down.BackColor = System.Drawing.SystemColors.ControlLight
        Me.down.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.down.ForeColor = System.Drawing.Color.Crimson
        Me.down.Location = New System.Drawing.Point(298, 686)
        Me.down.Name = "down"
        Me.down.Size = New System.Drawing.Size(171, 15)
        Me.down.TabIndex = 11
        Me.down.Text = "Select any One of the three time options"
        Me.down.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'min
        '
        Me.min.AutoSize = True
        Me.min.BackColor = System.Drawing.Color.LightSeaGreen
        Me.min.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min.ForeColor = System.Drawing.Color.White
        Me.min.Location = New System.Drawing.Point(172, 195)
        Me.min.Name = "min"
        Me.min.Size = New System.Drawing.Size(111, 28)
        Me.min.TabIndex = 12
        Me.min.TabStop = True
        Me.min.Text = "MINUTE"
        Me.min.UseVisualStyleBackColor = False
        '
        'sec
        '
        Me.sec.AutoSize = True
        Me.sec.BackColor = System.Drawing.Color.LightSeaGreen
        Me.sec.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sec.ForeColor = System.Drawing.Color.White
        Me.sec.Location = New System.Drawing.Point(335, 195)
        Me.sec.Name = "sec"
        Me.sec.Size = New System.Drawing.Size(135, 28)
        Me.sec.TabIndex = 13
        Me.sec.TabStop = True
        Me.sec.Text = "SECONDS"
        Me.sec.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.TextBox1.Location = New System.Drawing.Point(175, 295)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(111, 36)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Text = "Enter the requird time here"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Enter the requird time here")
        '
        'st
        '
        Me.st.BackColor = System.Drawing.Color.LightSeaGreen
        Me.st.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.st.ForeColor = System.Drawing.Color.White
        Me.st.Location = New System.Drawing.Point(24, 408)
        Me.st.Name = "st"
        Me.st.Size = New System.Drawing.Size(121, 57)
        Me.st.TabIndex = 16
        Me.st.Text = "Shutdown"
        Me.ToolTip1.SetToolTip(Me.st, "Click to shutdown")
        Me.st.UseVisualStyleBackColor = False
        '
        'rt
        '
        Me.rt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.rt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rt.ForeColor = System.Drawing.Color.White
        Me.rt.Location = New System.Drawing.Point(176, 408)
        Me.rt.Name = "rt"
        Me.rt.Size = New System.Drawing.Size(121, 57)
        Me.rt.TabIndex = 17
        Me.rt.Text = "Re-Start"
        Me.ToolTip1.SetToolTip(Me.rt, "Click to restart")
        Me.rt.UseVisualStyleBackColor = False
        '
        'lt
        '
        Me.lt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lt.ForeColor = System.Drawing.Color.White
        Me.lt.Location = New System.Drawing.Point(327, 408)
        Me.lt.Name = "lt"
        Me.lt.Size = New System.Drawing.Size(121, 57)
        Me.lt.TabIndex = 18
        Me.lt.Text = "Log-Off"
        Me.ToolTip1.SetToolTip(Me.lt, "Click to sign-Out")
        Me.lt.UseVisualStyleBackColor = False
        '
        'ht
        '
        Me.ht.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ht.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ht.ForeColor = System.Drawing.Color.White
        Me.ht.Location = New System.Drawing.Point(24, 492)
        Me.ht.Name = "ht"
        Me.ht.Size = New System.Drawing.Size(121, 57)
        Me.ht.TabIndex = 19
        Me.ht.Text = "Hibernate"
        Me.ToolTip1.SetToolTip(Me.ht, "Click to put PC in hibernate state")
        Me.ht.UseVisualStyleBackColor = False
        '
        'et
        '
        Me.et.BackColor = System.Drawing.Color.LightSeaGreen
        Me.et.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.et.ForeColor = System.Drawing.Color.White
        Me.et.Location = New System.Drawing.Point(327, 492)
        Me.et.Name = "et"
        Me.et.Size = New System.Drawing.Size(121, 57)
        Me.et.TabIndex = 21
        Me.et.Text = "Lock PC"
        Me.ToolTip1.SetToolTip(Me.et, "Lock your PC")
        Me.et.UseVisualStyleBackColor = False
        '
        'shut
        '
        '
        'restart
        '
        '
        'logoff
        '
        '
        'hibernate
        '
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(373, 678)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(111, 23)
        Me.ProgressBar1.TabIndex = 22
        Me.ProgressBar1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Crimson
        Me.Button1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(176, 571)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 57)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Abort Process"
        Me.ToolTip1.SetToolTip(Me.Button1, "Click to cancel all process")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'rlt
        '
        Me.rlt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.rlt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rlt.ForeColor = System.Drawing.Color.White
        Me.rlt.Location = New System.Drawing.Point(176, 492)
        Me.rlt.Name = "rlt"
        Me.rlt.Size = New System.Drawing.Size(121, 57)
        Me.rlt.TabIndex = 20
        Me.rlt.Text = "Sleep"
        Me.ToolTip1.SetToolTip(Me.rlt, "Put your PC to sleep mode")
        Me.rlt.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(-2, 679)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "About"
        Me.ToolTip1.SetToolTip(Me.Button2, "About Us")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(72, 679)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Updates"
        Me.ToolTip1.SetToolTip(Me.Button3, "Check for updates")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(146, 679)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "Feedback"
        Me.ToolTip1.SetToolTip(Me.Button4, "Give us feedback")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(73, 66)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "SHUTISSTOR V 14.1.0")
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Crimson
        Me.Button5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(171, 457)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(121, 57)
        Me.Button5.TabIndex = 31
        Me.Button5.Text = "Abort Process"
        Me.ToolTip1.SetToolTip(Me.Button5, "Click to cancel all process")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'clot
        '
        Me.clot.BackColor = System.Drawing.Color.LightSeaGreen
        Me.clot.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clot.ForeColor = System.Drawing.Color.White
        Me.clot.Location = New System.Drawing.Point(322, 378)
        Me.clot.Name = "clot"
        Me.clot.Size = New System.Drawing.Size(121, 57)
        Me.clot.TabIndex = 30
        Me.clot.Text = "Lock PC"
        Me.ToolTip1.SetToolTip(Me.clot, "Lock your PC")
        Me.clot.UseVisualStyleBackColor = False
        '
        'cslt
        '
        Me.cslt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.cslt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cslt.ForeColor = System.Drawing.Color.White
        Me.cslt.Location = New System.Drawing.Point(171, 378)
        Me.cslt.Name = "cslt"
        Me.cslt.Size = New System.Drawing.Size(121, 57)
        Me.cslt.TabIndex = 29
        Me.cslt.Text = "Sleep"
        Me.ToolTip1.SetToolTip(Me.cslt, "Put your PC to sleep mode")
        Me.cslt.UseVisualStyleBackColor = False
        '
        'cht
        '
        Me.cht.BackColor = System.Drawing.Color.LightSeaGreen
        Me.cht.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cht.ForeColor = System.Drawing.Color.White
        Me.cht.Location = New System.Drawing.Point(19, 378)
        Me.cht.Name = "cht"
        Me.cht.Size = New System.Drawing.Size(121, 57)
        Me.cht.TabIndex = 28
        Me.cht.Text = "Hibernate"
        Me.ToolTip1.SetToolTip(Me.cht, "Click to put PC in hibernate state")
        Me.cht.UseVisualStyleBackColor = False
        '
        'clt
        '
        Me.clt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.clt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clt.ForeColor = System.Drawing.Color.White
        Me.clt.Location = New System.Drawing.Point(322, 294)
        Me.clt.Name = "clt"
        Me.clt.Size = New System.Drawing.Size(121, 57)
        Me.clt.TabIndex = 27
        Me.clt.Text = "Log-Off"
        Me.ToolTip1.SetToolTip(Me.clt, "Click to sign-Out")
        Me.clt.UseVisualStyleBackColor = False
        '
        'crt
        '
        Me.crt.BackColor = System.Drawing.Color.LightSeaGreen
        Me.crt.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crt.ForeColor = System.Drawing.Color.White
        Me.crt.Location = New System.Drawing.Point(171, 294)
        Me.crt.Name = "crt"
        Me.crt.Size = New System.Drawing.Size(121, 57)
        Me.crt.TabIndex = 26
        Me.crt.Text = "Re-Start"
        Me.ToolTip1.SetToolTip(Me.crt, "Click to restart")
        Me.crt.UseVisualStyleBackColor = False
        '
        'cst
        '
        Me.cst.BackColor = System.Drawing.Color.LightSeaGreen
        Me.cst.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cst.ForeColor = System.Drawing.Color.White
        Me.cst.Location = New System.Drawing.Point(19, 294)
        Me.cst.Name = "cst"
        Me.cst.Size = New System.Drawing.Size(121, 57)
        Me.cst.TabIndex = 25
        Me.cst.Text = "Shutdown"
        Me.ToolTip1.SetToolTip(Me.cst, "Click to shutdown")
        Me.cst.UseVisualStyleBackColor = False
        '
        'h
        '
        Me.h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.h.Location = New System.Drawing.Point(97, 158)
        Me.h.MaxLength = 2
        Me.h.Multiline = True
        Me.h.Name = "h"
        Me.h.Size = New System.Drawing.Size(43, 25)
        Me.h.TabIndex = 35
        Me.h.Text = "Hour"
        Me.h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.h, "Enter the requird Hour here")
        '
        'm
        '
        Me.m.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.m.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.m.Location = New System.Drawing.Point(167, 158)
        Me.m.MaxLength = 2
        Me.m.Multiline = True
        Me.m.Name = "m"
        Me.m.Size = New System.Drawing.Size(43, 25)
        Me.m.TabIndex = 36
        Me.m.Text = "Min"
        Me.m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.m, "Enter the requird time here")
        '
        's
        '
        Me.s.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.s.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.s.Location = New System.Drawing.Point(240, 158)
        Me.s.MaxLength = 2
        Me.s.Multiline = True
        Me.s.Name = "s"
        Me.s.Size = New System.Drawing.Size(43, 25)
        Me.s.TabIndex = 37
        Me.s.Text = "Sec"
        Me.s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.s, "Enter the requird time here")
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Lime
        Me.Button6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(171, 250)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(121, 31)
        Me.Button6.TabIndex = 40
        Me.Button6.Text = "Set Time"
        Me.ToolTip1.SetToolTip(Me.Button6, "Set Time")
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'sleep
        '
        '
        'lock
        '
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Shutisstor v14.1.1"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.CheckUpdatesToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.ExitToolStripMenuItem, Me.AbortProcessToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 136)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'CheckUpdatesToolStripMenuItem
        '
        Me.CheckUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckUpdatesToolStripMenuItem.Name = "CheckUpdatesToolStripMenuItem"
        Me.CheckUpdatesToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CheckUpdatesToolStripMenuItem.Text = "Check updates"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Image = CType(resources.GetObject("FeedbackToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(431, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 67)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "X"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(377, -19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 67)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkGray
        Me.Label4.Location = New System.Drawing.Point(0, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(484, 94)
        Me.Label4.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkGray
        Me.Label6.Location = New System.Drawing.Point(0, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(5, 701)
        Me.Label6.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(479, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(5, 701)
        Me.Label7.TabIndex = 33
        '
        'cs
        '
        Me.cs.Image = CType(resources.GetObject("cs.Image"), System.Drawing.Image)
        Me.cs.Location = New System.Drawing.Point(245, 96)
        Me.cs.Name = "cs"
        Me.cs.Size = New System.Drawing.Size(233, 53)
        Me.cs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cs.TabIndex = 35
        Me.cs.TabStop = False
        '
        'ts
        '
        Me.ts.Image = CType(resources.GetObject("ts.Image"), System.Drawing.Image)
        Me.ts.Location = New System.Drawing.Point(6, 96)
        Me.ts.Name = "ts"
        Me.ts.Size = New System.Drawing.Size(235, 53)
        Me.ts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts.TabIndex = 34
        Me.ts.TabStop = False
        '
        'timer
        '
        Me.timer.Image = CType(resources.GetObject("timer.Image"), System.Drawing.Image)
        Me.timer.Location = New System.Drawing.Point(116, 229)
        Me.timer.Name = "timer"
        Me.timer.Size = New System.Drawing.Size(230, 166)
        Me.timer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.timer.TabIndex = 14
        Me.timer.TabStop = False
        '
        'clkp
        '
        Me.clkp.Controls.Add(Me.h24)
        Me.clkp.Controls.Add(Me.h12)
        Me.clkp.Controls.Add(Me.Label12)
        Me.clkp.Controls.Add(Me.Button6)
        Me.clkp.Controls.Add(Me.ComboBox1)
        Me.clkp.Controls.Add(Me.s)
        Me.clkp.Controls.Add(Me.m)
        Me.clkp.Controls.Add(Me.h)
        Me.clkp.Controls.Add(Me.wn)
        Me.clkp.Controls.Add(Me.Label10)
        Me.clkp.Controls.Add(Me.Label11)
        Me.clkp.Controls.Add(Me.Button5)
        Me.clkp.Controls.Add(Me.clot)
        Me.clkp.Controls.Add(Me.cslt)
        Me.clkp.Controls.Add(Me.cht)
        Me.clkp.Controls.Add(Me.clt)
        Me.clkp.Controls.Add(Me.crt)
        Me.clkp.Controls.Add(Me.cst)
        Me.clkp.Controls.Add(Me.Label9)
        Me.clkp.Controls.Add(Me.Label8)
        Me.clkp.Controls.Add(Me.Label13)
        Me.clkp.Location = New System.Drawing.Point(5, 155)
        Me.clkp.Name = "clkp"
        Me.clkp.Size = New System.Drawing.Size(473, 518)
        Me.clkp.TabIndex = 36
        Me.clkp.Visible = False
        '
        'h24
        '
        Me.h24.AutoSize = True
        Me.h24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h24.ForeColor = System.Drawing.Color.Crimson
        Me.h24.Location = New System.Drawing.Point(347, 83)
        Me.h24.Name = "h24"
        Me.h24.Size = New System.Drawing.Size(60, 18)
        Me.h24.TabIndex = 43
        Me.h24.Text = "24:00 "
        Me.h24.UseVisualStyleBackColor = True
        '
        'h12
        '
        Me.h12.AutoSize = True
        Me.h12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h12.ForeColor = System.Drawing.Color.Crimson
        Me.h12.Location = New System.Drawing.Point(259, 83)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(60, 18)
        Me.h12.TabIndex = 42
        Me.h12.Text = "12:00 "
        Me.h12.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label12.Location = New System.Drawing.Point(14, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(226, 28)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Choose Your Clock's Time format"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"AM", "PM"})
        Me.ComboBox1.Location = New System.Drawing.Point(317, 158)
        Me.ComboBox1.MaxLength = 2
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(49, 24)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 38
        '
        'wn
        '
        Me.wn.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wn.ForeColor = System.Drawing.Color.Crimson
        Me.wn.Location = New System.Drawing.Point(19, 220)
        Me.wn.Name = "wn"
        Me.wn.Size = New System.Drawing.Size(424, 27)
        Me.wn.TabIndex = 34
        Me.wn.Text = "(Your Time fromat should match the Current system time format)"
        Me.wn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.wn.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label10.Location = New System.Drawing.Point(255, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(215, 74)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "00.00.00"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label11.Location = New System.Drawing.Point(7, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(242, 27)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Your Time                     : "
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label9.Location = New System.Drawing.Point(255, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(210, 28)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Current System Time :"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label8.Location = New System.Drawing.Point(7, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(242, 28)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Current System Time :"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(78, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(311, 87)
        Me.Label13.TabIndex = 39
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'cltime
        '
        '
        'cstime
        '
        '
        'crtime
        '
        '
        'cloff
        '
        '
        'chtime
        '
        '
        'csleep
        '
        '
        'minimise
        '
        '
        'AbortProcessToolStripMenuItem
        '
        Me.AbortProcessToolStripMenuItem.Image = CType(resources.GetObject("AbortProcessToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbortProcessToolStripMenuItem.Name = "AbortProcessToolStripMenuItem"
        Me.AbortProcessToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AbortProcessToolStripMenuItem.Text = "Abort Process"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(484, 701)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.clkp)
        Me.Controls.Add(Me.cs)
        Me.Controls.Add(Me.ts)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ver)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.et)
        Me.Controls.Add(Me.rlt)
        Me.Controls.Add(Me.ht)
        Me.Controls.Add(Me.lt)
        Me.Controls.Add(Me.rt)
        Me.Controls.Add(Me.st)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.timer)
        Me.Controls.Add(Me.sec)
        Me.Controls.Add(Me.min)
        Me.Controls.Add(Me.down)
        Me.Controls.Add(Me.hr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shutisstor V 14.1.1"
        Me.ToolTip1.SetToolTip(Me, "SHUTISSTOR V 14.1.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.cs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.clkp.ResumeLayout(False)
        Me.clkp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents ver As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hr As System.Windows.Forms.RadioButton
    Friend WithEvents down As System.Windows.Forms.Label
    Friend WithEvents min As System.Windows.Forms.RadioButton
    Friend WithEvents sec As System.Windows.Forms.RadioButton
    Friend WithEvents timer As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents st As System.Windows.Forms.Button
    Friend WithEvents rt As System.Windows.Forms.Button
    Friend WithEvents lt As System.Windows.Forms.Button
    Friend WithEvents ht As System.Windows.Forms.Button
    Friend WithEvents et As System.Windows.Forms.Button
    Friend WithEvents shut As System.Windows.Forms.Timer
    Friend WithEvents restart As System.Windows.Forms.Timer
    Friend WithEvents logoff As System.Windows.Forms.Timer
    Friend WithEvents hibernate As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rlt As System.Windows.Forms.Button
    Friend WithEvents sleep As System.Windows.Forms.Timer
    Friend WithEvents lock As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ts As System.Windows.Forms.PictureBox
    Friend WithEvents cs As System.Windows.Forms.PictureBox
    Friend WithEvents clkp As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents clot As System.Windows.Forms.Button
    Friend WithEvents cslt As System.Windows.Forms.Button
    Friend WithEvents cht As System.Windows.Forms.Button
    Friend WithEvents clt As System.Windows.Forms.Button
    Friend WithEvents crt As System.Windows.Forms.Button
    Friend WithEvents cst As System.Windows.Forms.Button
    Friend WithEvents cltime As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents wn As System.Windows.Forms.Label
    Friend WithEvents cstime As System.Windows.Forms.Timer
    Friend WithEvents crtime As System.Windows.Forms.Timer
    Friend WithEvents cloff As System.Windows.Forms.Timer
    Friend WithEvents chtime As System.Windows.Forms.Timer
    Friend WithEvents csleep As System.Windows.Forms.Timer
    Friend WithEvents minimise As System.Windows.Forms.Timer
    Friend WithEvents s As System.Windows.Forms.TextBox
    Friend WithEvents m As System.Windows.Forms.TextBox
    Friend WithEvents h As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents h24 As System.Windows.Forms.RadioButton
    Friend WithEvents h12 As System.Windows.Forms.RadioButton
    Friend WithEvents AbortProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
