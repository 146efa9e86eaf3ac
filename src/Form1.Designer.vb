Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.backspace = New System.Windows.Forms.Button
        Me.shift = New System.Windows.Forms.Button
        Me.bs = New System.Windows.Forms.Button
        Me.period = New System.Windows.Forms.Button
        Me.comma = New System.Windows.Forms.Button
        Me.m = New System.Windows.Forms.Button
        Me.n = New System.Windows.Forms.Button
        Me.b = New System.Windows.Forms.Button
        Me.v = New System.Windows.Forms.Button
        Me.c = New System.Windows.Forms.Button
        Me.x = New System.Windows.Forms.Button
        Me.z = New System.Windows.Forms.Button
        Me.quot = New System.Windows.Forms.Button
        Me.sc = New System.Windows.Forms.Button
        Me.l = New System.Windows.Forms.Button
        Me.k = New System.Windows.Forms.Button
        Me.j = New System.Windows.Forms.Button
        Me.h = New System.Windows.Forms.Button
        Me.g = New System.Windows.Forms.Button
        Me.f = New System.Windows.Forms.Button
        Me.d = New System.Windows.Forms.Button
        Me.s = New System.Windows.Forms.Button
        Me.a = New System.Windows.Forms.Button
        Me.rb = New System.Windows.Forms.Button
        Me.lb = New System.Windows.Forms.Button
        Me.p = New System.Windows.Forms.Button
        Me.o = New System.Windows.Forms.Button
        Me.i = New System.Windows.Forms.Button
        Me.u = New System.Windows.Forms.Button
        Me.y = New System.Windows.Forms.Button
        Me.t = New System.Windows.Forms.Button
        Me.r = New System.Windows.Forms.Button
        Me.ekey = New System.Windows.Forms.Button
        Me.w = New System.Windows.Forms.Button
        Me.q = New System.Windows.Forms.Button
        Me.space = New System.Windows.Forms.Button
        Me.rtxtDest = New System.Windows.Forms.RichTextBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.pipe = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'backspace
        '
        Me.backspace.AccessibleDescription = resources.GetString("backspace.AccessibleDescription")
        Me.backspace.AccessibleName = resources.GetString("backspace.AccessibleName")
        Me.backspace.Anchor = CType(resources.GetObject("backspace.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.backspace.BackgroundImage = CType(resources.GetObject("backspace.BackgroundImage"), System.Drawing.Image)
        Me.backspace.Dock = CType(resources.GetObject("backspace.Dock"), System.Windows.Forms.DockStyle)
        Me.backspace.Enabled = CType(resources.GetObject("backspace.Enabled"), Boolean)
        Me.backspace.FlatStyle = CType(resources.GetObject("backspace.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.backspace.Font = CType(resources.GetObject("backspace.Font"), System.Drawing.Font)
        Me.backspace.ForeColor = System.Drawing.Color.White
        Me.backspace.Image = CType(resources.GetObject("backspace.Image"), System.Drawing.Image)
        Me.backspace.ImageAlign = CType(resources.GetObject("backspace.ImageAlign"), System.Drawing.ContentAlignment)
        Me.backspace.ImageIndex = CType(resources.GetObject("backspace.ImageIndex"), Integer)
        Me.backspace.ImeMode = CType(resources.GetObject("backspace.ImeMode"), System.Windows.Forms.ImeMode)
        Me.backspace.Location = CType(resources.GetObject("backspace.Location"), System.Drawing.Point)
        Me.backspace.Name = "backspace"
        Me.backspace.RightToLeft = CType(resources.GetObject("backspace.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.backspace.Size = CType(resources.GetObject("backspace.Size"), System.Drawing.Size)
        Me.backspace.TabIndex = CType(resources.GetObject("backspace.TabIndex"), Integer)
        Me.backspace.Text = resources.GetString("backspace.Text")
        Me.backspace.TextAlign = CType(resources.GetObject("backspace.TextAlign"), System.Drawing.ContentAlignment)
        Me.backspace.Visible = CType(resources.GetObject("backspace.Visible"), Boolean)
        '
        'shift
        '
        Me.shift.AccessibleDescription = resources.GetString("shift.AccessibleDescription")
        Me.shift.AccessibleName = resources.GetString("shift.AccessibleName")
        Me.shift.Anchor = CType(resources.GetObject("shift.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.shift.BackgroundImage = CType(resources.GetObject("shift.BackgroundImage"), System.Drawing.Image)
        Me.shift.Dock = CType(resources.GetObject("shift.Dock"), System.Windows.Forms.DockStyle)
        Me.shift.Enabled = CType(resources.GetObject("shift.Enabled"), Boolean)
        Me.shift.FlatStyle = CType(resources.GetObject("shift.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.shift.Font = CType(resources.GetObject("shift.Font"), System.Drawing.Font)
        Me.shift.ForeColor = System.Drawing.Color.White
        Me.shift.Image = CType(resources.GetObject("shift.Image"), System.Drawing.Image)
        Me.shift.ImageAlign = CType(resources.GetObject("shift.ImageAlign"), System.Drawing.ContentAlignment)
        Me.shift.ImageIndex = CType(resources.GetObject("shift.ImageIndex"), Integer)
        Me.shift.ImeMode = CType(resources.GetObject("shift.ImeMode"), System.Windows.Forms.ImeMode)
        Me.shift.Location = CType(resources.GetObject("shift.Location"), System.Drawing.Point)
        Me.shift.Name = "shift"
        Me.shift.RightToLeft = CType(resources.GetObject("shift.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.shift.Size = CType(resources.GetObject("shift.Size"), System.Drawing.Size)
        Me.shift.TabIndex = CType(resources.GetObject("shift.TabIndex"), Integer)
        Me.shift.Text = resources.GetString("shift.Text")
        Me.shift.TextAlign = CType(resources.GetObject("shift.TextAlign"), System.Drawing.ContentAlignment)
        Me.shift.Visible = CType(resources.GetObject("shift.Visible"), Boolean)
        '
        'bs
        '
        Me.bs.AccessibleDescription = resources.GetString("bs.AccessibleDescription")
        Me.bs.AccessibleName = resources.GetString("bs.AccessibleName")
        Me.bs.Anchor = CType(resources.GetObject("bs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.bs.BackgroundImage = CType(resources.GetObject("bs.BackgroundImage"), System.Drawing.Image)
        Me.bs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bs.Dock = CType(resources.GetObject("bs.Dock"), System.Windows.Forms.DockStyle)
        Me.bs.Enabled = CType(resources.GetObject("bs.Enabled"), Boolean)
        Me.bs.FlatStyle = CType(resources.GetObject("bs.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.bs.Font = CType(resources.GetObject("bs.Font"), System.Drawing.Font)
        Me.bs.ForeColor = System.Drawing.Color.White
        Me.bs.Image = CType(resources.GetObject("bs.Image"), System.Drawing.Image)
        Me.bs.ImageAlign = CType(resources.GetObject("bs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.bs.ImageIndex = CType(resources.GetObject("bs.ImageIndex"), Integer)
        Me.bs.ImeMode = CType(resources.GetObject("bs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.bs.Location = CType(resources.GetObject("bs.Location"), System.Drawing.Point)
        Me.bs.Name = "bs"
        Me.bs.RightToLeft = CType(resources.GetObject("bs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.bs.Size = CType(resources.GetObject("bs.Size"), System.Drawing.Size)
        Me.bs.TabIndex = CType(resources.GetObject("bs.TabIndex"), Integer)
        Me.bs.Text = resources.GetString("bs.Text")
        Me.bs.TextAlign = CType(resources.GetObject("bs.TextAlign"), System.Drawing.ContentAlignment)
        Me.bs.Visible = CType(resources.GetObject("bs.Visible"), Boolean)
        '
        'period
        '
        Me.period.AccessibleDescription = resources.GetString("period.AccessibleDescription")
        Me.period.AccessibleName = resources.GetString("period.AccessibleName")
        Me.period.Anchor = CType(resources.GetObject("period.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.period.BackgroundImage = CType(resources.GetObject("period.BackgroundImage"), System.Drawing.Image)
        Me.period.Cursor = System.Windows.Forms.Cursors.Hand
        Me.period.Dock = CType(resources.GetObject("period.Dock"), System.Windows.Forms.DockStyle)
        Me.period.Enabled = CType(resources.GetObject("period.Enabled"), Boolean)
        Me.period.FlatStyle = CType(resources.GetObject("period.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.period.Font = CType(resources.GetObject("period.Font"), System.Drawing.Font)
        Me.period.ForeColor = System.Drawing.Color.White
        Me.period.Image = CType(resources.GetObject("period.Image"), System.Drawing.Image)
        Me.period.ImageAlign = CType(resources.GetObject("period.ImageAlign"), System.Drawing.ContentAlignment)
        Me.period.ImageIndex = CType(resources.GetObject("period.ImageIndex"), Integer)
        Me.period.ImeMode = CType(resources.GetObject("period.ImeMode"), System.Windows.Forms.ImeMode)
        Me.period.Location = CType(resources.GetObject("period.Location"), System.Drawing.Point)
        Me.period.Name = "period"
        Me.period.RightToLeft = CType(resources.GetObject("period.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.period.Size = CType(resources.GetObject("period.Size"), System.Drawing.Size)
        Me.period.TabIndex = CType(resources.GetObject("period.TabIndex"), Integer)
        Me.period.Text = resources.GetString("period.Text")
        Me.period.TextAlign = CType(resources.GetObject("period.TextAlign"), System.Drawing.ContentAlignment)
        Me.period.Visible = CType(resources.GetObject("period.Visible"), Boolean)
        '
        'comma
        '
        Me.comma.AccessibleDescription = resources.GetString("comma.AccessibleDescription")
        Me.comma.AccessibleName = resources.GetString("comma.AccessibleName")
        Me.comma.Anchor = CType(resources.GetObject("comma.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.comma.BackgroundImage = CType(resources.GetObject("comma.BackgroundImage"), System.Drawing.Image)
        Me.comma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.comma.Dock = CType(resources.GetObject("comma.Dock"), System.Windows.Forms.DockStyle)
        Me.comma.Enabled = CType(resources.GetObject("comma.Enabled"), Boolean)
        Me.comma.FlatStyle = CType(resources.GetObject("comma.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.comma.Font = CType(resources.GetObject("comma.Font"), System.Drawing.Font)
        Me.comma.ForeColor = System.Drawing.Color.White
        Me.comma.Image = CType(resources.GetObject("comma.Image"), System.Drawing.Image)
        Me.comma.ImageAlign = CType(resources.GetObject("comma.ImageAlign"), System.Drawing.ContentAlignment)
        Me.comma.ImageIndex = CType(resources.GetObject("comma.ImageIndex"), Integer)
        Me.comma.ImeMode = CType(resources.GetObject("comma.ImeMode"), System.Windows.Forms.ImeMode)
        Me.comma.Location = CType(resources.GetObject("comma.Location"), System.Drawing.Point)
        Me.comma.Name = "comma"
        Me.comma.RightToLeft = CType(resources.GetObject("comma.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.comma.Size = CType(resources.GetObject("comma.Size"), System.Drawing.Size)
        Me.comma.TabIndex = CType(resources.GetObject("comma.TabIndex"), Integer)
        Me.comma.Tag = "(VAV)"
        Me.comma.Text = resources.GetString("comma.Text")
        Me.comma.TextAlign = CType(resources.GetObject("comma.TextAlign"), System.Drawing.ContentAlignment)
        Me.comma.Visible = CType(resources.GetObject("comma.Visible"), Boolean)
        '
        'm
        '
        Me.m.AccessibleDescription = resources.GetString("m.AccessibleDescription")
        Me.m.AccessibleName = resources.GetString("m.AccessibleName")
        Me.m.Anchor = CType(resources.GetObject("m.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.m.BackgroundImage = CType(resources.GetObject("m.BackgroundImage"), System.Drawing.Image)
        Me.m.Cursor = System.Windows.Forms.Cursors.Hand
        Me.m.Dock = CType(resources.GetObject("m.Dock"), System.Windows.Forms.DockStyle)
        Me.m.Enabled = CType(resources.GetObject("m.Enabled"), Boolean)
        Me.m.FlatStyle = CType(resources.GetObject("m.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.m.Font = CType(resources.GetObject("m.Font"), System.Drawing.Font)
        Me.m.ForeColor = System.Drawing.Color.White
        Me.m.Image = CType(resources.GetObject("m.Image"), System.Drawing.Image)
        Me.m.ImageAlign = CType(resources.GetObject("m.ImageAlign"), System.Drawing.ContentAlignment)
        Me.m.ImageIndex = CType(resources.GetObject("m.ImageIndex"), Integer)
        Me.m.ImeMode = CType(resources.GetObject("m.ImeMode"), System.Windows.Forms.ImeMode)
        Me.m.Location = CType(resources.GetObject("m.Location"), System.Drawing.Point)
        Me.m.Name = "m"
        Me.m.RightToLeft = CType(resources.GetObject("m.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.m.Size = CType(resources.GetObject("m.Size"), System.Drawing.Size)
        Me.m.TabIndex = CType(resources.GetObject("m.TabIndex"), Integer)
        Me.m.Text = resources.GetString("m.Text")
        Me.m.TextAlign = CType(resources.GetObject("m.TextAlign"), System.Drawing.ContentAlignment)
        Me.m.Visible = CType(resources.GetObject("m.Visible"), Boolean)
        '
        'n
        '
        Me.n.AccessibleDescription = resources.GetString("n.AccessibleDescription")
        Me.n.AccessibleName = resources.GetString("n.AccessibleName")
        Me.n.Anchor = CType(resources.GetObject("n.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.n.BackgroundImage = CType(resources.GetObject("n.BackgroundImage"), System.Drawing.Image)
        Me.n.Cursor = System.Windows.Forms.Cursors.Hand
        Me.n.Dock = CType(resources.GetObject("n.Dock"), System.Windows.Forms.DockStyle)
        Me.n.Enabled = CType(resources.GetObject("n.Enabled"), Boolean)
        Me.n.FlatStyle = CType(resources.GetObject("n.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.n.Font = CType(resources.GetObject("n.Font"), System.Drawing.Font)
        Me.n.ForeColor = System.Drawing.Color.White
        Me.n.Image = CType(resources.GetObject("n.Image"), System.Drawing.Image)
        Me.n.ImageAlign = CType(resources.GetObject("n.ImageAlign"), System.Drawing.ContentAlignment)
        Me.n.ImageIndex = CType(resources.GetObject("n.ImageIndex"), Integer)
        Me.n.ImeMode = CType(resources.GetObject("n.ImeMode"), System.Windows.Forms.ImeMode)
        Me.n.Location = CType(resources.GetObject("n.Location"), System.Drawing.Point)
        Me.n.Name = "n"
        Me.n.RightToLeft = CType(resources.GetObject("n.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.n.Size = CType(resources.GetObject("n.Size"), System.Drawing.Size)
        Me.n.TabIndex = CType(resources.GetObject("n.TabIndex"), Integer)
        Me.n.Tag = "(DAL)"
        Me.n.Text = resources.GetString("n.Text")
        Me.n.TextAlign = CType(resources.GetObject("n.TextAlign"), System.Drawing.ContentAlignment)
        Me.n.Visible = CType(resources.GetObject("n.Visible"), Boolean)
        '
        'b
        '
        Me.b.AccessibleDescription = resources.GetString("b.AccessibleDescription")
        Me.b.AccessibleName = resources.GetString("b.AccessibleName")
        Me.b.Anchor = CType(resources.GetObject("b.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.b.BackgroundImage = CType(resources.GetObject("b.BackgroundImage"), System.Drawing.Image)
        Me.b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b.Dock = CType(resources.GetObject("b.Dock"), System.Windows.Forms.DockStyle)
        Me.b.Enabled = CType(resources.GetObject("b.Enabled"), Boolean)
        Me.b.FlatStyle = CType(resources.GetObject("b.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.b.Font = CType(resources.GetObject("b.Font"), System.Drawing.Font)
        Me.b.ForeColor = System.Drawing.Color.White
        Me.b.Image = CType(resources.GetObject("b.Image"), System.Drawing.Image)
        Me.b.ImageAlign = CType(resources.GetObject("b.ImageAlign"), System.Drawing.ContentAlignment)
        Me.b.ImageIndex = CType(resources.GetObject("b.ImageIndex"), Integer)
        Me.b.ImeMode = CType(resources.GetObject("b.ImeMode"), System.Windows.Forms.ImeMode)
        Me.b.Location = CType(resources.GetObject("b.Location"), System.Drawing.Point)
        Me.b.Name = "b"
        Me.b.RightToLeft = CType(resources.GetObject("b.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.b.Size = CType(resources.GetObject("b.Size"), System.Drawing.Size)
        Me.b.TabIndex = CType(resources.GetObject("b.TabIndex"), Integer)
        Me.b.Tag = "(ZAL)"
        Me.b.Text = resources.GetString("b.Text")
        Me.b.TextAlign = CType(resources.GetObject("b.TextAlign"), System.Drawing.ContentAlignment)
        Me.b.Visible = CType(resources.GetObject("b.Visible"), Boolean)
        '
        'v
        '
        Me.v.AccessibleDescription = resources.GetString("v.AccessibleDescription")
        Me.v.AccessibleName = resources.GetString("v.AccessibleName")
        Me.v.Anchor = CType(resources.GetObject("v.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.v.BackgroundImage = CType(resources.GetObject("v.BackgroundImage"), System.Drawing.Image)
        Me.v.Cursor = System.Windows.Forms.Cursors.Hand
        Me.v.Dock = CType(resources.GetObject("v.Dock"), System.Windows.Forms.DockStyle)
        Me.v.Enabled = CType(resources.GetObject("v.Enabled"), Boolean)
        Me.v.FlatStyle = CType(resources.GetObject("v.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.v.Font = CType(resources.GetObject("v.Font"), System.Drawing.Font)
        Me.v.ForeColor = System.Drawing.Color.White
        Me.v.Image = CType(resources.GetObject("v.Image"), System.Drawing.Image)
        Me.v.ImageAlign = CType(resources.GetObject("v.ImageAlign"), System.Drawing.ContentAlignment)
        Me.v.ImageIndex = CType(resources.GetObject("v.ImageIndex"), Integer)
        Me.v.ImeMode = CType(resources.GetObject("v.ImeMode"), System.Windows.Forms.ImeMode)
        Me.v.Location = CType(resources.GetObject("v.Location"), System.Drawing.Point)
        Me.v.Name = "v"
        Me.v.RightToLeft = CType(resources.GetObject("v.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.v.Size = CType(resources.GetObject("v.Size"), System.Drawing.Size)
        Me.v.TabIndex = CType(resources.GetObject("v.TabIndex"), Integer)
        Me.v.Tag = "(RE)"
        Me.v.Text = resources.GetString("v.Text")
        Me.v.TextAlign = CType(resources.GetObject("v.TextAlign"), System.Drawing.ContentAlignment)
        Me.v.Visible = CType(resources.GetObject("v.Visible"), Boolean)
        '
        'c
        '
        Me.c.AccessibleDescription = resources.GetString("c.AccessibleDescription")
        Me.c.AccessibleName = resources.GetString("c.AccessibleName")
        Me.c.Anchor = CType(resources.GetObject("c.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.c.BackgroundImage = CType(resources.GetObject("c.BackgroundImage"), System.Drawing.Image)
        Me.c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c.Dock = CType(resources.GetObject("c.Dock"), System.Windows.Forms.DockStyle)
        Me.c.Enabled = CType(resources.GetObject("c.Enabled"), Boolean)
        Me.c.FlatStyle = CType(resources.GetObject("c.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.c.Font = CType(resources.GetObject("c.Font"), System.Drawing.Font)
        Me.c.ForeColor = System.Drawing.Color.White
        Me.c.Image = CType(resources.GetObject("c.Image"), System.Drawing.Image)
        Me.c.ImageAlign = CType(resources.GetObject("c.ImageAlign"), System.Drawing.ContentAlignment)
        Me.c.ImageIndex = CType(resources.GetObject("c.ImageIndex"), Integer)
        Me.c.ImeMode = CType(resources.GetObject("c.ImeMode"), System.Windows.Forms.ImeMode)
        Me.c.Location = CType(resources.GetObject("c.Location"), System.Drawing.Point)
        Me.c.Name = "c"
        Me.c.RightToLeft = CType(resources.GetObject("c.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.c.Size = CType(resources.GetObject("c.Size"), System.Drawing.Size)
        Me.c.TabIndex = CType(resources.GetObject("c.TabIndex"), Integer)
        Me.c.Tag = "(ZE)"
        Me.c.Text = resources.GetString("c.Text")
        Me.c.TextAlign = CType(resources.GetObject("c.TextAlign"), System.Drawing.ContentAlignment)
        Me.c.Visible = CType(resources.GetObject("c.Visible"), Boolean)
        '
        'x
        '
        Me.x.AccessibleDescription = resources.GetString("x.AccessibleDescription")
        Me.x.AccessibleName = resources.GetString("x.AccessibleName")
        Me.x.Anchor = CType(resources.GetObject("x.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.x.BackgroundImage = CType(resources.GetObject("x.BackgroundImage"), System.Drawing.Image)
        Me.x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.x.Dock = CType(resources.GetObject("x.Dock"), System.Windows.Forms.DockStyle)
        Me.x.Enabled = CType(resources.GetObject("x.Enabled"), Boolean)
        Me.x.FlatStyle = CType(resources.GetObject("x.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.x.Font = CType(resources.GetObject("x.Font"), System.Drawing.Font)
        Me.x.ForeColor = System.Drawing.Color.White
        Me.x.Image = CType(resources.GetObject("x.Image"), System.Drawing.Image)
        Me.x.ImageAlign = CType(resources.GetObject("x.ImageAlign"), System.Drawing.ContentAlignment)
        Me.x.ImageIndex = CType(resources.GetObject("x.ImageIndex"), Integer)
        Me.x.ImeMode = CType(resources.GetObject("x.ImeMode"), System.Windows.Forms.ImeMode)
        Me.x.Location = CType(resources.GetObject("x.Location"), System.Drawing.Point)
        Me.x.Name = "x"
        Me.x.RightToLeft = CType(resources.GetObject("x.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.x.Size = CType(resources.GetObject("x.Size"), System.Drawing.Size)
        Me.x.TabIndex = CType(resources.GetObject("x.TabIndex"), Integer)
        Me.x.Tag = "(TA)"
        Me.x.Text = resources.GetString("x.Text")
        Me.x.TextAlign = CType(resources.GetObject("x.TextAlign"), System.Drawing.ContentAlignment)
        Me.x.Visible = CType(resources.GetObject("x.Visible"), Boolean)
        '
        'z
        '
        Me.z.AccessibleDescription = resources.GetString("z.AccessibleDescription")
        Me.z.AccessibleName = resources.GetString("z.AccessibleName")
        Me.z.Anchor = CType(resources.GetObject("z.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.z.BackgroundImage = CType(resources.GetObject("z.BackgroundImage"), System.Drawing.Image)
        Me.z.Cursor = System.Windows.Forms.Cursors.Hand
        Me.z.Dock = CType(resources.GetObject("z.Dock"), System.Windows.Forms.DockStyle)
        Me.z.Enabled = CType(resources.GetObject("z.Enabled"), Boolean)
        Me.z.FlatStyle = CType(resources.GetObject("z.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.z.Font = CType(resources.GetObject("z.Font"), System.Drawing.Font)
        Me.z.ForeColor = System.Drawing.Color.White
        Me.z.Image = CType(resources.GetObject("z.Image"), System.Drawing.Image)
        Me.z.ImageAlign = CType(resources.GetObject("z.ImageAlign"), System.Drawing.ContentAlignment)
        Me.z.ImageIndex = CType(resources.GetObject("z.ImageIndex"), Integer)
        Me.z.ImeMode = CType(resources.GetObject("z.ImeMode"), System.Windows.Forms.ImeMode)
        Me.z.Location = CType(resources.GetObject("z.Location"), System.Drawing.Point)
        Me.z.Name = "z"
        Me.z.RightToLeft = CType(resources.GetObject("z.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.z.Size = CType(resources.GetObject("z.Size"), System.Drawing.Size)
        Me.z.TabIndex = CType(resources.GetObject("z.TabIndex"), Integer)
        Me.z.Tag = "(ZA)"
        Me.z.Text = resources.GetString("z.Text")
        Me.z.TextAlign = CType(resources.GetObject("z.TextAlign"), System.Drawing.ContentAlignment)
        Me.z.Visible = CType(resources.GetObject("z.Visible"), Boolean)
        '
        'quot
        '
        Me.quot.AccessibleDescription = resources.GetString("quot.AccessibleDescription")
        Me.quot.AccessibleName = resources.GetString("quot.AccessibleName")
        Me.quot.Anchor = CType(resources.GetObject("quot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.quot.BackgroundImage = CType(resources.GetObject("quot.BackgroundImage"), System.Drawing.Image)
        Me.quot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.quot.Dock = CType(resources.GetObject("quot.Dock"), System.Windows.Forms.DockStyle)
        Me.quot.Enabled = CType(resources.GetObject("quot.Enabled"), Boolean)
        Me.quot.FlatStyle = CType(resources.GetObject("quot.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.quot.Font = CType(resources.GetObject("quot.Font"), System.Drawing.Font)
        Me.quot.ForeColor = System.Drawing.Color.White
        Me.quot.Image = CType(resources.GetObject("quot.Image"), System.Drawing.Image)
        Me.quot.ImageAlign = CType(resources.GetObject("quot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.quot.ImageIndex = CType(resources.GetObject("quot.ImageIndex"), Integer)
        Me.quot.ImeMode = CType(resources.GetObject("quot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.quot.Location = CType(resources.GetObject("quot.Location"), System.Drawing.Point)
        Me.quot.Name = "quot"
        Me.quot.RightToLeft = CType(resources.GetObject("quot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.quot.Size = CType(resources.GetObject("quot.Size"), System.Drawing.Size)
        Me.quot.TabIndex = CType(resources.GetObject("quot.TabIndex"), Integer)
        Me.quot.Tag = "(GAF)"
        Me.quot.Text = resources.GetString("quot.Text")
        Me.quot.TextAlign = CType(resources.GetObject("quot.TextAlign"), System.Drawing.ContentAlignment)
        Me.quot.Visible = CType(resources.GetObject("quot.Visible"), Boolean)
        '
        'sc
        '
        Me.sc.AccessibleDescription = resources.GetString("sc.AccessibleDescription")
        Me.sc.AccessibleName = resources.GetString("sc.AccessibleName")
        Me.sc.Anchor = CType(resources.GetObject("sc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.sc.BackgroundImage = CType(resources.GetObject("sc.BackgroundImage"), System.Drawing.Image)
        Me.sc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sc.Dock = CType(resources.GetObject("sc.Dock"), System.Windows.Forms.DockStyle)
        Me.sc.Enabled = CType(resources.GetObject("sc.Enabled"), Boolean)
        Me.sc.FlatStyle = CType(resources.GetObject("sc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.sc.Font = CType(resources.GetObject("sc.Font"), System.Drawing.Font)
        Me.sc.ForeColor = System.Drawing.Color.White
        Me.sc.Image = CType(resources.GetObject("sc.Image"), System.Drawing.Image)
        Me.sc.ImageAlign = CType(resources.GetObject("sc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.sc.ImageIndex = CType(resources.GetObject("sc.ImageIndex"), Integer)
        Me.sc.ImeMode = CType(resources.GetObject("sc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.sc.Location = CType(resources.GetObject("sc.Location"), System.Drawing.Point)
        Me.sc.Name = "sc"
        Me.sc.RightToLeft = CType(resources.GetObject("sc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.sc.Size = CType(resources.GetObject("sc.Size"), System.Drawing.Size)
        Me.sc.TabIndex = CType(resources.GetObject("sc.TabIndex"), Integer)
        Me.sc.Tag = "(KAF)"
        Me.sc.Text = resources.GetString("sc.Text")
        Me.sc.TextAlign = CType(resources.GetObject("sc.TextAlign"), System.Drawing.ContentAlignment)
        Me.sc.Visible = CType(resources.GetObject("sc.Visible"), Boolean)
        '
        'l
        '
        Me.l.AccessibleDescription = resources.GetString("l.AccessibleDescription")
        Me.l.AccessibleName = resources.GetString("l.AccessibleName")
        Me.l.Anchor = CType(resources.GetObject("l.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.l.BackgroundImage = CType(resources.GetObject("l.BackgroundImage"), System.Drawing.Image)
        Me.l.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l.Dock = CType(resources.GetObject("l.Dock"), System.Windows.Forms.DockStyle)
        Me.l.Enabled = CType(resources.GetObject("l.Enabled"), Boolean)
        Me.l.FlatStyle = CType(resources.GetObject("l.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.l.Font = CType(resources.GetObject("l.Font"), System.Drawing.Font)
        Me.l.ForeColor = System.Drawing.Color.White
        Me.l.Image = CType(resources.GetObject("l.Image"), System.Drawing.Image)
        Me.l.ImageAlign = CType(resources.GetObject("l.ImageAlign"), System.Drawing.ContentAlignment)
        Me.l.ImageIndex = CType(resources.GetObject("l.ImageIndex"), Integer)
        Me.l.ImeMode = CType(resources.GetObject("l.ImeMode"), System.Windows.Forms.ImeMode)
        Me.l.Location = CType(resources.GetObject("l.Location"), System.Drawing.Point)
        Me.l.Name = "l"
        Me.l.RightToLeft = CType(resources.GetObject("l.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.l.Size = CType(resources.GetObject("l.Size"), System.Drawing.Size)
        Me.l.TabIndex = CType(resources.GetObject("l.TabIndex"), Integer)
        Me.l.Tag = "(MIM)"
        Me.l.Text = resources.GetString("l.Text")
        Me.l.TextAlign = CType(resources.GetObject("l.TextAlign"), System.Drawing.ContentAlignment)
        Me.l.Visible = CType(resources.GetObject("l.Visible"), Boolean)
        '
        'k
        '
        Me.k.AccessibleDescription = resources.GetString("k.AccessibleDescription")
        Me.k.AccessibleName = resources.GetString("k.AccessibleName")
        Me.k.Anchor = CType(resources.GetObject("k.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.k.BackgroundImage = CType(resources.GetObject("k.BackgroundImage"), System.Drawing.Image)
        Me.k.Cursor = System.Windows.Forms.Cursors.Hand
        Me.k.Dock = CType(resources.GetObject("k.Dock"), System.Windows.Forms.DockStyle)
        Me.k.Enabled = CType(resources.GetObject("k.Enabled"), Boolean)
        Me.k.FlatStyle = CType(resources.GetObject("k.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.k.Font = CType(resources.GetObject("k.Font"), System.Drawing.Font)
        Me.k.ForeColor = System.Drawing.Color.White
        Me.k.Image = CType(resources.GetObject("k.Image"), System.Drawing.Image)
        Me.k.ImageAlign = CType(resources.GetObject("k.ImageAlign"), System.Drawing.ContentAlignment)
        Me.k.ImageIndex = CType(resources.GetObject("k.ImageIndex"), Integer)
        Me.k.ImeMode = CType(resources.GetObject("k.ImeMode"), System.Windows.Forms.ImeMode)
        Me.k.Location = CType(resources.GetObject("k.Location"), System.Drawing.Point)
        Me.k.Name = "k"
        Me.k.RightToLeft = CType(resources.GetObject("k.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.k.Size = CType(resources.GetObject("k.Size"), System.Drawing.Size)
        Me.k.TabIndex = CType(resources.GetObject("k.TabIndex"), Integer)
        Me.k.Tag = "(NUN)"
        Me.k.Text = resources.GetString("k.Text")
        Me.k.TextAlign = CType(resources.GetObject("k.TextAlign"), System.Drawing.ContentAlignment)
        Me.k.Visible = CType(resources.GetObject("k.Visible"), Boolean)
        '
        'j
        '
        Me.j.AccessibleDescription = resources.GetString("j.AccessibleDescription")
        Me.j.AccessibleName = resources.GetString("j.AccessibleName")
        Me.j.Anchor = CType(resources.GetObject("j.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.j.BackgroundImage = CType(resources.GetObject("j.BackgroundImage"), System.Drawing.Image)
        Me.j.Cursor = System.Windows.Forms.Cursors.Hand
        Me.j.Dock = CType(resources.GetObject("j.Dock"), System.Windows.Forms.DockStyle)
        Me.j.Enabled = CType(resources.GetObject("j.Enabled"), Boolean)
        Me.j.FlatStyle = CType(resources.GetObject("j.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.j.Font = CType(resources.GetObject("j.Font"), System.Drawing.Font)
        Me.j.ForeColor = System.Drawing.Color.White
        Me.j.Image = CType(resources.GetObject("j.Image"), System.Drawing.Image)
        Me.j.ImageAlign = CType(resources.GetObject("j.ImageAlign"), System.Drawing.ContentAlignment)
        Me.j.ImageIndex = CType(resources.GetObject("j.ImageIndex"), Integer)
        Me.j.ImeMode = CType(resources.GetObject("j.ImeMode"), System.Windows.Forms.ImeMode)
        Me.j.Location = CType(resources.GetObject("j.Location"), System.Drawing.Point)
        Me.j.Name = "j"
        Me.j.RightToLeft = CType(resources.GetObject("j.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.j.Size = CType(resources.GetObject("j.Size"), System.Drawing.Size)
        Me.j.TabIndex = CType(resources.GetObject("j.TabIndex"), Integer)
        Me.j.Tag = "(TE)"
        Me.j.Text = resources.GetString("j.Text")
        Me.j.TextAlign = CType(resources.GetObject("j.TextAlign"), System.Drawing.ContentAlignment)
        Me.j.Visible = CType(resources.GetObject("j.Visible"), Boolean)
        '
        'h
        '
        Me.h.AccessibleDescription = resources.GetString("h.AccessibleDescription")
        Me.h.AccessibleName = resources.GetString("h.AccessibleName")
        Me.h.Anchor = CType(resources.GetObject("h.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.h.BackgroundImage = CType(resources.GetObject("h.BackgroundImage"), System.Drawing.Image)
        Me.h.Cursor = System.Windows.Forms.Cursors.Hand
        Me.h.Dock = CType(resources.GetObject("h.Dock"), System.Windows.Forms.DockStyle)
        Me.h.Enabled = CType(resources.GetObject("h.Enabled"), Boolean)
        Me.h.FlatStyle = CType(resources.GetObject("h.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.h.Font = CType(resources.GetObject("h.Font"), System.Drawing.Font)
        Me.h.ForeColor = System.Drawing.Color.White
        Me.h.Image = CType(resources.GetObject("h.Image"), System.Drawing.Image)
        Me.h.ImageAlign = CType(resources.GetObject("h.ImageAlign"), System.Drawing.ContentAlignment)
        Me.h.ImageIndex = CType(resources.GetObject("h.ImageIndex"), Integer)
        Me.h.ImeMode = CType(resources.GetObject("h.ImeMode"), System.Windows.Forms.ImeMode)
        Me.h.Location = CType(resources.GetObject("h.Location"), System.Drawing.Point)
        Me.h.Name = "h"
        Me.h.RightToLeft = CType(resources.GetObject("h.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.h.Size = CType(resources.GetObject("h.Size"), System.Drawing.Size)
        Me.h.TabIndex = CType(resources.GetObject("h.TabIndex"), Integer)
        Me.h.Tag = "(ALEF)"
        Me.h.Text = resources.GetString("h.Text")
        Me.h.TextAlign = CType(resources.GetObject("h.TextAlign"), System.Drawing.ContentAlignment)
        Me.h.Visible = CType(resources.GetObject("h.Visible"), Boolean)
        '
        'g
        '
        Me.g.AccessibleDescription = resources.GetString("g.AccessibleDescription")
        Me.g.AccessibleName = resources.GetString("g.AccessibleName")
        Me.g.Anchor = CType(resources.GetObject("g.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.g.BackgroundImage = CType(resources.GetObject("g.BackgroundImage"), System.Drawing.Image)
        Me.g.Cursor = System.Windows.Forms.Cursors.Hand
        Me.g.Dock = CType(resources.GetObject("g.Dock"), System.Windows.Forms.DockStyle)
        Me.g.Enabled = CType(resources.GetObject("g.Enabled"), Boolean)
        Me.g.FlatStyle = CType(resources.GetObject("g.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.g.Font = CType(resources.GetObject("g.Font"), System.Drawing.Font)
        Me.g.ForeColor = System.Drawing.Color.White
        Me.g.Image = CType(resources.GetObject("g.Image"), System.Drawing.Image)
        Me.g.ImageAlign = CType(resources.GetObject("g.ImageAlign"), System.Drawing.ContentAlignment)
        Me.g.ImageIndex = CType(resources.GetObject("g.ImageIndex"), Integer)
        Me.g.ImeMode = CType(resources.GetObject("g.ImeMode"), System.Windows.Forms.ImeMode)
        Me.g.Location = CType(resources.GetObject("g.Location"), System.Drawing.Point)
        Me.g.Name = "g"
        Me.g.RightToLeft = CType(resources.GetObject("g.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.g.Size = CType(resources.GetObject("g.Size"), System.Drawing.Size)
        Me.g.TabIndex = CType(resources.GetObject("g.TabIndex"), Integer)
        Me.g.Tag = "(LAM)"
        Me.g.Text = resources.GetString("g.Text")
        Me.g.TextAlign = CType(resources.GetObject("g.TextAlign"), System.Drawing.ContentAlignment)
        Me.g.Visible = CType(resources.GetObject("g.Visible"), Boolean)
        '
        'f
        '
        Me.f.AccessibleDescription = resources.GetString("f.AccessibleDescription")
        Me.f.AccessibleName = resources.GetString("f.AccessibleName")
        Me.f.Anchor = CType(resources.GetObject("f.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.f.BackgroundImage = CType(resources.GetObject("f.BackgroundImage"), System.Drawing.Image)
        Me.f.Cursor = System.Windows.Forms.Cursors.Hand
        Me.f.Dock = CType(resources.GetObject("f.Dock"), System.Windows.Forms.DockStyle)
        Me.f.Enabled = CType(resources.GetObject("f.Enabled"), Boolean)
        Me.f.FlatStyle = CType(resources.GetObject("f.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.f.Font = CType(resources.GetObject("f.Font"), System.Drawing.Font)
        Me.f.ForeColor = System.Drawing.Color.White
        Me.f.Image = CType(resources.GetObject("f.Image"), System.Drawing.Image)
        Me.f.ImageAlign = CType(resources.GetObject("f.ImageAlign"), System.Drawing.ContentAlignment)
        Me.f.ImageIndex = CType(resources.GetObject("f.ImageIndex"), Integer)
        Me.f.ImeMode = CType(resources.GetObject("f.ImeMode"), System.Windows.Forms.ImeMode)
        Me.f.Location = CType(resources.GetObject("f.Location"), System.Drawing.Point)
        Me.f.Name = "f"
        Me.f.RightToLeft = CType(resources.GetObject("f.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.f.Size = CType(resources.GetObject("f.Size"), System.Drawing.Size)
        Me.f.TabIndex = CType(resources.GetObject("f.TabIndex"), Integer)
        Me.f.Tag = "(BE)"
        Me.f.Text = resources.GetString("f.Text")
        Me.f.TextAlign = CType(resources.GetObject("f.TextAlign"), System.Drawing.ContentAlignment)
        Me.f.Visible = CType(resources.GetObject("f.Visible"), Boolean)
        '
        'd
        '
        Me.d.AccessibleDescription = resources.GetString("d.AccessibleDescription")
        Me.d.AccessibleName = resources.GetString("d.AccessibleName")
        Me.d.Anchor = CType(resources.GetObject("d.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.d.BackgroundImage = CType(resources.GetObject("d.BackgroundImage"), System.Drawing.Image)
        Me.d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.d.Dock = CType(resources.GetObject("d.Dock"), System.Windows.Forms.DockStyle)
        Me.d.Enabled = CType(resources.GetObject("d.Enabled"), Boolean)
        Me.d.FlatStyle = CType(resources.GetObject("d.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.d.Font = CType(resources.GetObject("d.Font"), System.Drawing.Font)
        Me.d.ForeColor = System.Drawing.Color.White
        Me.d.Image = CType(resources.GetObject("d.Image"), System.Drawing.Image)
        Me.d.ImageAlign = CType(resources.GetObject("d.ImageAlign"), System.Drawing.ContentAlignment)
        Me.d.ImageIndex = CType(resources.GetObject("d.ImageIndex"), Integer)
        Me.d.ImeMode = CType(resources.GetObject("d.ImeMode"), System.Windows.Forms.ImeMode)
        Me.d.Location = CType(resources.GetObject("d.Location"), System.Drawing.Point)
        Me.d.Name = "d"
        Me.d.RightToLeft = CType(resources.GetObject("d.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.d.Size = CType(resources.GetObject("d.Size"), System.Drawing.Size)
        Me.d.TabIndex = CType(resources.GetObject("d.TabIndex"), Integer)
        Me.d.Tag = "(YE)"
        Me.d.Text = resources.GetString("d.Text")
        Me.d.TextAlign = CType(resources.GetObject("d.TextAlign"), System.Drawing.ContentAlignment)
        Me.d.Visible = CType(resources.GetObject("d.Visible"), Boolean)
        '
        's
        '
        Me.s.AccessibleDescription = resources.GetString("s.AccessibleDescription")
        Me.s.AccessibleName = resources.GetString("s.AccessibleName")
        Me.s.Anchor = CType(resources.GetObject("s.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.s.BackgroundImage = CType(resources.GetObject("s.BackgroundImage"), System.Drawing.Image)
        Me.s.Cursor = System.Windows.Forms.Cursors.Hand
        Me.s.Dock = CType(resources.GetObject("s.Dock"), System.Windows.Forms.DockStyle)
        Me.s.Enabled = CType(resources.GetObject("s.Enabled"), Boolean)
        Me.s.FlatStyle = CType(resources.GetObject("s.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.s.Font = CType(resources.GetObject("s.Font"), System.Drawing.Font)
        Me.s.ForeColor = System.Drawing.Color.White
        Me.s.Image = CType(resources.GetObject("s.Image"), System.Drawing.Image)
        Me.s.ImageAlign = CType(resources.GetObject("s.ImageAlign"), System.Drawing.ContentAlignment)
        Me.s.ImageIndex = CType(resources.GetObject("s.ImageIndex"), Integer)
        Me.s.ImeMode = CType(resources.GetObject("s.ImeMode"), System.Windows.Forms.ImeMode)
        Me.s.Location = CType(resources.GetObject("s.Location"), System.Drawing.Point)
        Me.s.Name = "s"
        Me.s.RightToLeft = CType(resources.GetObject("s.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.s.Size = CType(resources.GetObject("s.Size"), System.Drawing.Size)
        Me.s.TabIndex = CType(resources.GetObject("s.TabIndex"), Integer)
        Me.s.Tag = "(SIN)"
        Me.s.Text = resources.GetString("s.Text")
        Me.s.TextAlign = CType(resources.GetObject("s.TextAlign"), System.Drawing.ContentAlignment)
        Me.s.Visible = CType(resources.GetObject("s.Visible"), Boolean)
        '
        'a
        '
        Me.a.AccessibleDescription = resources.GetString("a.AccessibleDescription")
        Me.a.AccessibleName = resources.GetString("a.AccessibleName")
        Me.a.Anchor = CType(resources.GetObject("a.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.a.BackgroundImage = CType(resources.GetObject("a.BackgroundImage"), System.Drawing.Image)
        Me.a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.a.Dock = CType(resources.GetObject("a.Dock"), System.Windows.Forms.DockStyle)
        Me.a.Enabled = CType(resources.GetObject("a.Enabled"), Boolean)
        Me.a.FlatStyle = CType(resources.GetObject("a.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.a.Font = CType(resources.GetObject("a.Font"), System.Drawing.Font)
        Me.a.ForeColor = System.Drawing.Color.White
        Me.a.Image = CType(resources.GetObject("a.Image"), System.Drawing.Image)
        Me.a.ImageAlign = CType(resources.GetObject("a.ImageAlign"), System.Drawing.ContentAlignment)
        Me.a.ImageIndex = CType(resources.GetObject("a.ImageIndex"), Integer)
        Me.a.ImeMode = CType(resources.GetObject("a.ImeMode"), System.Windows.Forms.ImeMode)
        Me.a.Location = CType(resources.GetObject("a.Location"), System.Drawing.Point)
        Me.a.Name = "a"
        Me.a.RightToLeft = CType(resources.GetObject("a.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.a.Size = CType(resources.GetObject("a.Size"), System.Drawing.Size)
        Me.a.TabIndex = CType(resources.GetObject("a.TabIndex"), Integer)
        Me.a.Tag = "(SHIN)"
        Me.a.Text = resources.GetString("a.Text")
        Me.a.TextAlign = CType(resources.GetObject("a.TextAlign"), System.Drawing.ContentAlignment)
        Me.a.Visible = CType(resources.GetObject("a.Visible"), Boolean)
        '
        'rb
        '
        Me.rb.AccessibleDescription = resources.GetString("rb.AccessibleDescription")
        Me.rb.AccessibleName = resources.GetString("rb.AccessibleName")
        Me.rb.Anchor = CType(resources.GetObject("rb.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rb.BackgroundImage = CType(resources.GetObject("rb.BackgroundImage"), System.Drawing.Image)
        Me.rb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb.Dock = CType(resources.GetObject("rb.Dock"), System.Windows.Forms.DockStyle)
        Me.rb.Enabled = CType(resources.GetObject("rb.Enabled"), Boolean)
        Me.rb.FlatStyle = CType(resources.GetObject("rb.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rb.Font = CType(resources.GetObject("rb.Font"), System.Drawing.Font)
        Me.rb.ForeColor = System.Drawing.Color.White
        Me.rb.Image = CType(resources.GetObject("rb.Image"), System.Drawing.Image)
        Me.rb.ImageAlign = CType(resources.GetObject("rb.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rb.ImageIndex = CType(resources.GetObject("rb.ImageIndex"), Integer)
        Me.rb.ImeMode = CType(resources.GetObject("rb.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rb.Location = CType(resources.GetObject("rb.Location"), System.Drawing.Point)
        Me.rb.Name = "rb"
        Me.rb.RightToLeft = CType(resources.GetObject("rb.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rb.Size = CType(resources.GetObject("rb.Size"), System.Drawing.Size)
        Me.rb.TabIndex = CType(resources.GetObject("rb.TabIndex"), Integer)
        Me.rb.Tag = "(CHE)"
        Me.rb.Text = resources.GetString("rb.Text")
        Me.rb.TextAlign = CType(resources.GetObject("rb.TextAlign"), System.Drawing.ContentAlignment)
        Me.rb.Visible = CType(resources.GetObject("rb.Visible"), Boolean)
        '
        'lb
        '
        Me.lb.AccessibleDescription = resources.GetString("lb.AccessibleDescription")
        Me.lb.AccessibleName = resources.GetString("lb.AccessibleName")
        Me.lb.Anchor = CType(resources.GetObject("lb.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lb.BackgroundImage = CType(resources.GetObject("lb.BackgroundImage"), System.Drawing.Image)
        Me.lb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb.Dock = CType(resources.GetObject("lb.Dock"), System.Windows.Forms.DockStyle)
        Me.lb.Enabled = CType(resources.GetObject("lb.Enabled"), Boolean)
        Me.lb.FlatStyle = CType(resources.GetObject("lb.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.lb.Font = CType(resources.GetObject("lb.Font"), System.Drawing.Font)
        Me.lb.ForeColor = System.Drawing.Color.White
        Me.lb.Image = CType(resources.GetObject("lb.Image"), System.Drawing.Image)
        Me.lb.ImageAlign = CType(resources.GetObject("lb.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lb.ImageIndex = CType(resources.GetObject("lb.ImageIndex"), Integer)
        Me.lb.ImeMode = CType(resources.GetObject("lb.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lb.Location = CType(resources.GetObject("lb.Location"), System.Drawing.Point)
        Me.lb.Name = "lb"
        Me.lb.RightToLeft = CType(resources.GetObject("lb.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lb.Size = CType(resources.GetObject("lb.Size"), System.Drawing.Size)
        Me.lb.TabIndex = CType(resources.GetObject("lb.TabIndex"), Integer)
        Me.lb.Tag = "(JIM)"
        Me.lb.Text = resources.GetString("lb.Text")
        Me.lb.TextAlign = CType(resources.GetObject("lb.TextAlign"), System.Drawing.ContentAlignment)
        Me.lb.Visible = CType(resources.GetObject("lb.Visible"), Boolean)
        '
        'p
        '
        Me.p.AccessibleDescription = resources.GetString("p.AccessibleDescription")
        Me.p.AccessibleName = resources.GetString("p.AccessibleName")
        Me.p.Anchor = CType(resources.GetObject("p.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.p.BackgroundImage = CType(resources.GetObject("p.BackgroundImage"), System.Drawing.Image)
        Me.p.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p.Dock = CType(resources.GetObject("p.Dock"), System.Windows.Forms.DockStyle)
        Me.p.Enabled = CType(resources.GetObject("p.Enabled"), Boolean)
        Me.p.FlatStyle = CType(resources.GetObject("p.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.p.Font = CType(resources.GetObject("p.Font"), System.Drawing.Font)
        Me.p.ForeColor = System.Drawing.Color.White
        Me.p.Image = CType(resources.GetObject("p.Image"), System.Drawing.Image)
        Me.p.ImageAlign = CType(resources.GetObject("p.ImageAlign"), System.Drawing.ContentAlignment)
        Me.p.ImageIndex = CType(resources.GetObject("p.ImageIndex"), Integer)
        Me.p.ImeMode = CType(resources.GetObject("p.ImeMode"), System.Windows.Forms.ImeMode)
        Me.p.Location = CType(resources.GetObject("p.Location"), System.Drawing.Point)
        Me.p.Name = "p"
        Me.p.RightToLeft = CType(resources.GetObject("p.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.p.Size = CType(resources.GetObject("p.Size"), System.Drawing.Size)
        Me.p.TabIndex = CType(resources.GetObject("p.TabIndex"), Integer)
        Me.p.Tag = "(HE)"
        Me.p.Text = resources.GetString("p.Text")
        Me.p.TextAlign = CType(resources.GetObject("p.TextAlign"), System.Drawing.ContentAlignment)
        Me.p.Visible = CType(resources.GetObject("p.Visible"), Boolean)
        '
        'o
        '
        Me.o.AccessibleDescription = resources.GetString("o.AccessibleDescription")
        Me.o.AccessibleName = resources.GetString("o.AccessibleName")
        Me.o.Anchor = CType(resources.GetObject("o.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.o.BackgroundImage = CType(resources.GetObject("o.BackgroundImage"), System.Drawing.Image)
        Me.o.Cursor = System.Windows.Forms.Cursors.Hand
        Me.o.Dock = CType(resources.GetObject("o.Dock"), System.Windows.Forms.DockStyle)
        Me.o.Enabled = CType(resources.GetObject("o.Enabled"), Boolean)
        Me.o.FlatStyle = CType(resources.GetObject("o.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.o.Font = CType(resources.GetObject("o.Font"), System.Drawing.Font)
        Me.o.ForeColor = System.Drawing.Color.White
        Me.o.Image = CType(resources.GetObject("o.Image"), System.Drawing.Image)
        Me.o.ImageAlign = CType(resources.GetObject("o.ImageAlign"), System.Drawing.ContentAlignment)
        Me.o.ImageIndex = CType(resources.GetObject("o.ImageIndex"), Integer)
        Me.o.ImeMode = CType(resources.GetObject("o.ImeMode"), System.Windows.Forms.ImeMode)
        Me.o.Location = CType(resources.GetObject("o.Location"), System.Drawing.Point)
        Me.o.Name = "o"
        Me.o.RightToLeft = CType(resources.GetObject("o.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.o.Size = CType(resources.GetObject("o.Size"), System.Drawing.Size)
        Me.o.TabIndex = CType(resources.GetObject("o.TabIndex"), Integer)
        Me.o.Tag = "(KHE)"
        Me.o.Text = resources.GetString("o.Text")
        Me.o.TextAlign = CType(resources.GetObject("o.TextAlign"), System.Drawing.ContentAlignment)
        Me.o.Visible = CType(resources.GetObject("o.Visible"), Boolean)
        '
        'i
        '
        Me.i.AccessibleDescription = resources.GetString("i.AccessibleDescription")
        Me.i.AccessibleName = resources.GetString("i.AccessibleName")
        Me.i.Anchor = CType(resources.GetObject("i.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.i.BackgroundImage = CType(resources.GetObject("i.BackgroundImage"), System.Drawing.Image)
        Me.i.Cursor = System.Windows.Forms.Cursors.Hand
        Me.i.Dock = CType(resources.GetObject("i.Dock"), System.Windows.Forms.DockStyle)
        Me.i.Enabled = CType(resources.GetObject("i.Enabled"), Boolean)
        Me.i.FlatStyle = CType(resources.GetObject("i.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.i.Font = CType(resources.GetObject("i.Font"), System.Drawing.Font)
        Me.i.ForeColor = System.Drawing.Color.White
        Me.i.Image = CType(resources.GetObject("i.Image"), System.Drawing.Image)
        Me.i.ImageAlign = CType(resources.GetObject("i.ImageAlign"), System.Drawing.ContentAlignment)
        Me.i.ImageIndex = CType(resources.GetObject("i.ImageIndex"), Integer)
        Me.i.ImeMode = CType(resources.GetObject("i.ImeMode"), System.Windows.Forms.ImeMode)
        Me.i.Location = CType(resources.GetObject("i.Location"), System.Drawing.Point)
        Me.i.Name = "i"
        Me.i.RightToLeft = CType(resources.GetObject("i.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.i.Size = CType(resources.GetObject("i.Size"), System.Drawing.Size)
        Me.i.TabIndex = CType(resources.GetObject("i.TabIndex"), Integer)
        Me.i.Tag = "(HE)"
        Me.i.Text = resources.GetString("i.Text")
        Me.i.TextAlign = CType(resources.GetObject("i.TextAlign"), System.Drawing.ContentAlignment)
        Me.i.Visible = CType(resources.GetObject("i.Visible"), Boolean)
        '
        'u
        '
        Me.u.AccessibleDescription = resources.GetString("u.AccessibleDescription")
        Me.u.AccessibleName = resources.GetString("u.AccessibleName")
        Me.u.Anchor = CType(resources.GetObject("u.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.u.BackgroundImage = CType(resources.GetObject("u.BackgroundImage"), System.Drawing.Image)
        Me.u.Cursor = System.Windows.Forms.Cursors.Hand
        Me.u.Dock = CType(resources.GetObject("u.Dock"), System.Windows.Forms.DockStyle)
        Me.u.Enabled = CType(resources.GetObject("u.Enabled"), Boolean)
        Me.u.FlatStyle = CType(resources.GetObject("u.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.u.Font = CType(resources.GetObject("u.Font"), System.Drawing.Font)
        Me.u.ForeColor = System.Drawing.Color.White
        Me.u.Image = CType(resources.GetObject("u.Image"), System.Drawing.Image)
        Me.u.ImageAlign = CType(resources.GetObject("u.ImageAlign"), System.Drawing.ContentAlignment)
        Me.u.ImageIndex = CType(resources.GetObject("u.ImageIndex"), Integer)
        Me.u.ImeMode = CType(resources.GetObject("u.ImeMode"), System.Windows.Forms.ImeMode)
        Me.u.Location = CType(resources.GetObject("u.Location"), System.Drawing.Point)
        Me.u.Name = "u"
        Me.u.RightToLeft = CType(resources.GetObject("u.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.u.Size = CType(resources.GetObject("u.Size"), System.Drawing.Size)
        Me.u.TabIndex = CType(resources.GetObject("u.TabIndex"), Integer)
        Me.u.Tag = "(AIN)"
        Me.u.Text = resources.GetString("u.Text")
        Me.u.TextAlign = CType(resources.GetObject("u.TextAlign"), System.Drawing.ContentAlignment)
        Me.u.Visible = CType(resources.GetObject("u.Visible"), Boolean)
        '
        'y
        '
        Me.y.AccessibleDescription = resources.GetString("y.AccessibleDescription")
        Me.y.AccessibleName = resources.GetString("y.AccessibleName")
        Me.y.Anchor = CType(resources.GetObject("y.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.y.BackgroundImage = CType(resources.GetObject("y.BackgroundImage"), System.Drawing.Image)
        Me.y.Cursor = System.Windows.Forms.Cursors.Hand
        Me.y.Dock = CType(resources.GetObject("y.Dock"), System.Windows.Forms.DockStyle)
        Me.y.Enabled = CType(resources.GetObject("y.Enabled"), Boolean)
        Me.y.FlatStyle = CType(resources.GetObject("y.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.y.Font = CType(resources.GetObject("y.Font"), System.Drawing.Font)
        Me.y.ForeColor = System.Drawing.Color.White
        Me.y.Image = CType(resources.GetObject("y.Image"), System.Drawing.Image)
        Me.y.ImageAlign = CType(resources.GetObject("y.ImageAlign"), System.Drawing.ContentAlignment)
        Me.y.ImageIndex = CType(resources.GetObject("y.ImageIndex"), Integer)
        Me.y.ImeMode = CType(resources.GetObject("y.ImeMode"), System.Windows.Forms.ImeMode)
        Me.y.Location = CType(resources.GetObject("y.Location"), System.Drawing.Point)
        Me.y.Name = "y"
        Me.y.RightToLeft = CType(resources.GetObject("y.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.y.Size = CType(resources.GetObject("y.Size"), System.Drawing.Size)
        Me.y.TabIndex = CType(resources.GetObject("y.TabIndex"), Integer)
        Me.y.Tag = "(GHAIN)"
        Me.y.Text = resources.GetString("y.Text")
        Me.y.TextAlign = CType(resources.GetObject("y.TextAlign"), System.Drawing.ContentAlignment)
        Me.y.Visible = CType(resources.GetObject("y.Visible"), Boolean)
        '
        't
        '
        Me.t.AccessibleDescription = resources.GetString("t.AccessibleDescription")
        Me.t.AccessibleName = resources.GetString("t.AccessibleName")
        Me.t.Anchor = CType(resources.GetObject("t.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.t.BackgroundImage = CType(resources.GetObject("t.BackgroundImage"), System.Drawing.Image)
        Me.t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.t.Dock = CType(resources.GetObject("t.Dock"), System.Windows.Forms.DockStyle)
        Me.t.Enabled = CType(resources.GetObject("t.Enabled"), Boolean)
        Me.t.FlatStyle = CType(resources.GetObject("t.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.t.Font = CType(resources.GetObject("t.Font"), System.Drawing.Font)
        Me.t.ForeColor = System.Drawing.Color.White
        Me.t.Image = CType(resources.GetObject("t.Image"), System.Drawing.Image)
        Me.t.ImageAlign = CType(resources.GetObject("t.ImageAlign"), System.Drawing.ContentAlignment)
        Me.t.ImageIndex = CType(resources.GetObject("t.ImageIndex"), Integer)
        Me.t.ImeMode = CType(resources.GetObject("t.ImeMode"), System.Windows.Forms.ImeMode)
        Me.t.Location = CType(resources.GetObject("t.Location"), System.Drawing.Point)
        Me.t.Name = "t"
        Me.t.RightToLeft = CType(resources.GetObject("t.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.t.Size = CType(resources.GetObject("t.Size"), System.Drawing.Size)
        Me.t.TabIndex = CType(resources.GetObject("t.TabIndex"), Integer)
        Me.t.Tag = "(FE)"
        Me.t.Text = resources.GetString("t.Text")
        Me.t.TextAlign = CType(resources.GetObject("t.TextAlign"), System.Drawing.ContentAlignment)
        Me.t.Visible = CType(resources.GetObject("t.Visible"), Boolean)
        '
        'r
        '
        Me.r.AccessibleDescription = resources.GetString("r.AccessibleDescription")
        Me.r.AccessibleName = resources.GetString("r.AccessibleName")
        Me.r.Anchor = CType(resources.GetObject("r.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.r.BackgroundImage = CType(resources.GetObject("r.BackgroundImage"), System.Drawing.Image)
        Me.r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.r.Dock = CType(resources.GetObject("r.Dock"), System.Windows.Forms.DockStyle)
        Me.r.Enabled = CType(resources.GetObject("r.Enabled"), Boolean)
        Me.r.FlatStyle = CType(resources.GetObject("r.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.r.Font = CType(resources.GetObject("r.Font"), System.Drawing.Font)
        Me.r.ForeColor = System.Drawing.Color.White
        Me.r.Image = CType(resources.GetObject("r.Image"), System.Drawing.Image)
        Me.r.ImageAlign = CType(resources.GetObject("r.ImageAlign"), System.Drawing.ContentAlignment)
        Me.r.ImageIndex = CType(resources.GetObject("r.ImageIndex"), Integer)
        Me.r.ImeMode = CType(resources.GetObject("r.ImeMode"), System.Windows.Forms.ImeMode)
        Me.r.Location = CType(resources.GetObject("r.Location"), System.Drawing.Point)
        Me.r.Name = "r"
        Me.r.RightToLeft = CType(resources.GetObject("r.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.r.Size = CType(resources.GetObject("r.Size"), System.Drawing.Size)
        Me.r.TabIndex = CType(resources.GetObject("r.TabIndex"), Integer)
        Me.r.Tag = "(GHAF)"
        Me.r.Text = resources.GetString("r.Text")
        Me.r.TextAlign = CType(resources.GetObject("r.TextAlign"), System.Drawing.ContentAlignment)
        Me.r.Visible = CType(resources.GetObject("r.Visible"), Boolean)
        '
        'ekey
        '
        Me.ekey.AccessibleDescription = resources.GetString("ekey.AccessibleDescription")
        Me.ekey.AccessibleName = resources.GetString("ekey.AccessibleName")
        Me.ekey.Anchor = CType(resources.GetObject("ekey.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ekey.BackgroundImage = CType(resources.GetObject("ekey.BackgroundImage"), System.Drawing.Image)
        Me.ekey.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ekey.Dock = CType(resources.GetObject("ekey.Dock"), System.Windows.Forms.DockStyle)
        Me.ekey.Enabled = CType(resources.GetObject("ekey.Enabled"), Boolean)
        Me.ekey.FlatStyle = CType(resources.GetObject("ekey.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ekey.Font = CType(resources.GetObject("ekey.Font"), System.Drawing.Font)
        Me.ekey.ForeColor = System.Drawing.Color.White
        Me.ekey.Image = CType(resources.GetObject("ekey.Image"), System.Drawing.Image)
        Me.ekey.ImageAlign = CType(resources.GetObject("ekey.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ekey.ImageIndex = CType(resources.GetObject("ekey.ImageIndex"), Integer)
        Me.ekey.ImeMode = CType(resources.GetObject("ekey.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ekey.Location = CType(resources.GetObject("ekey.Location"), System.Drawing.Point)
        Me.ekey.Name = "ekey"
        Me.ekey.RightToLeft = CType(resources.GetObject("ekey.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ekey.Size = CType(resources.GetObject("ekey.Size"), System.Drawing.Size)
        Me.ekey.TabIndex = CType(resources.GetObject("ekey.TabIndex"), Integer)
        Me.ekey.Tag = "(SE)"
        Me.ekey.Text = resources.GetString("ekey.Text")
        Me.ekey.TextAlign = CType(resources.GetObject("ekey.TextAlign"), System.Drawing.ContentAlignment)
        Me.ekey.Visible = CType(resources.GetObject("ekey.Visible"), Boolean)
        '
        'w
        '
        Me.w.AccessibleDescription = resources.GetString("w.AccessibleDescription")
        Me.w.AccessibleName = resources.GetString("w.AccessibleName")
        Me.w.Anchor = CType(resources.GetObject("w.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.w.BackgroundImage = CType(resources.GetObject("w.BackgroundImage"), System.Drawing.Image)
        Me.w.Cursor = System.Windows.Forms.Cursors.Hand
        Me.w.Dock = CType(resources.GetObject("w.Dock"), System.Windows.Forms.DockStyle)
        Me.w.Enabled = CType(resources.GetObject("w.Enabled"), Boolean)
        Me.w.FlatStyle = CType(resources.GetObject("w.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.w.Font = CType(resources.GetObject("w.Font"), System.Drawing.Font)
        Me.w.ForeColor = System.Drawing.Color.White
        Me.w.Image = CType(resources.GetObject("w.Image"), System.Drawing.Image)
        Me.w.ImageAlign = CType(resources.GetObject("w.ImageAlign"), System.Drawing.ContentAlignment)
        Me.w.ImageIndex = CType(resources.GetObject("w.ImageIndex"), Integer)
        Me.w.ImeMode = CType(resources.GetObject("w.ImeMode"), System.Windows.Forms.ImeMode)
        Me.w.Location = CType(resources.GetObject("w.Location"), System.Drawing.Point)
        Me.w.Name = "w"
        Me.w.RightToLeft = CType(resources.GetObject("w.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.w.Size = CType(resources.GetObject("w.Size"), System.Drawing.Size)
        Me.w.TabIndex = CType(resources.GetObject("w.TabIndex"), Integer)
        Me.w.Tag = "(SAD)"
        Me.w.Text = resources.GetString("w.Text")
        Me.w.TextAlign = CType(resources.GetObject("w.TextAlign"), System.Drawing.ContentAlignment)
        Me.w.Visible = CType(resources.GetObject("w.Visible"), Boolean)
        '
        'q
        '
        Me.q.AccessibleDescription = resources.GetString("q.AccessibleDescription")
        Me.q.AccessibleName = resources.GetString("q.AccessibleName")
        Me.q.Anchor = CType(resources.GetObject("q.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.q.BackgroundImage = CType(resources.GetObject("q.BackgroundImage"), System.Drawing.Image)
        Me.q.Cursor = System.Windows.Forms.Cursors.Hand
        Me.q.Dock = CType(resources.GetObject("q.Dock"), System.Windows.Forms.DockStyle)
        Me.q.Enabled = CType(resources.GetObject("q.Enabled"), Boolean)
        Me.q.FlatStyle = CType(resources.GetObject("q.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.q.Font = CType(resources.GetObject("q.Font"), System.Drawing.Font)
        Me.q.ForeColor = System.Drawing.Color.White
        Me.q.Image = CType(resources.GetObject("q.Image"), System.Drawing.Image)
        Me.q.ImageAlign = CType(resources.GetObject("q.ImageAlign"), System.Drawing.ContentAlignment)
        Me.q.ImageIndex = CType(resources.GetObject("q.ImageIndex"), Integer)
        Me.q.ImeMode = CType(resources.GetObject("q.ImeMode"), System.Windows.Forms.ImeMode)
        Me.q.Location = CType(resources.GetObject("q.Location"), System.Drawing.Point)
        Me.q.Name = "q"
        Me.q.RightToLeft = CType(resources.GetObject("q.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.q.Size = CType(resources.GetObject("q.Size"), System.Drawing.Size)
        Me.q.TabIndex = CType(resources.GetObject("q.TabIndex"), Integer)
        Me.q.Tag = "(ZAD)"
        Me.q.Text = resources.GetString("q.Text")
        Me.q.TextAlign = CType(resources.GetObject("q.TextAlign"), System.Drawing.ContentAlignment)
        Me.q.Visible = CType(resources.GetObject("q.Visible"), Boolean)
        '
        'space
        '
        Me.space.AccessibleDescription = resources.GetString("space.AccessibleDescription")
        Me.space.AccessibleName = resources.GetString("space.AccessibleName")
        Me.space.Anchor = CType(resources.GetObject("space.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.space.BackgroundImage = CType(resources.GetObject("space.BackgroundImage"), System.Drawing.Image)
        Me.space.Dock = CType(resources.GetObject("space.Dock"), System.Windows.Forms.DockStyle)
        Me.space.Enabled = CType(resources.GetObject("space.Enabled"), Boolean)
        Me.space.FlatStyle = CType(resources.GetObject("space.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.space.Font = CType(resources.GetObject("space.Font"), System.Drawing.Font)
        Me.space.ForeColor = System.Drawing.Color.White
        Me.space.Image = CType(resources.GetObject("space.Image"), System.Drawing.Image)
        Me.space.ImageAlign = CType(resources.GetObject("space.ImageAlign"), System.Drawing.ContentAlignment)
        Me.space.ImageIndex = CType(resources.GetObject("space.ImageIndex"), Integer)
        Me.space.ImeMode = CType(resources.GetObject("space.ImeMode"), System.Windows.Forms.ImeMode)
        Me.space.Location = CType(resources.GetObject("space.Location"), System.Drawing.Point)
        Me.space.Name = "space"
        Me.space.RightToLeft = CType(resources.GetObject("space.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.space.Size = CType(resources.GetObject("space.Size"), System.Drawing.Size)
        Me.space.TabIndex = CType(resources.GetObject("space.TabIndex"), Integer)
        Me.space.Text = resources.GetString("space.Text")
        Me.space.TextAlign = CType(resources.GetObject("space.TextAlign"), System.Drawing.ContentAlignment)
        Me.space.Visible = CType(resources.GetObject("space.Visible"), Boolean)
        '
        'rtxtDest
        '
        Me.rtxtDest.AccessibleDescription = resources.GetString("rtxtDest.AccessibleDescription")
        Me.rtxtDest.AccessibleName = resources.GetString("rtxtDest.AccessibleName")
        Me.rtxtDest.Anchor = CType(resources.GetObject("rtxtDest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rtxtDest.AutoSize = CType(resources.GetObject("rtxtDest.AutoSize"), Boolean)
        Me.rtxtDest.BackColor = System.Drawing.Color.Black
        Me.rtxtDest.BackgroundImage = CType(resources.GetObject("rtxtDest.BackgroundImage"), System.Drawing.Image)
        Me.rtxtDest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtDest.BulletIndent = CType(resources.GetObject("rtxtDest.BulletIndent"), Integer)
        Me.rtxtDest.ContextMenu = Me.ContextMenu1
        Me.rtxtDest.Dock = CType(resources.GetObject("rtxtDest.Dock"), System.Windows.Forms.DockStyle)
        Me.rtxtDest.Enabled = CType(resources.GetObject("rtxtDest.Enabled"), Boolean)
        Me.rtxtDest.Font = CType(resources.GetObject("rtxtDest.Font"), System.Drawing.Font)
        Me.rtxtDest.ForeColor = System.Drawing.Color.White
        Me.rtxtDest.ImeMode = CType(resources.GetObject("rtxtDest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rtxtDest.Location = CType(resources.GetObject("rtxtDest.Location"), System.Drawing.Point)
        Me.rtxtDest.MaxLength = CType(resources.GetObject("rtxtDest.MaxLength"), Integer)
        Me.rtxtDest.Multiline = CType(resources.GetObject("rtxtDest.Multiline"), Boolean)
        Me.rtxtDest.Name = "rtxtDest"
        Me.rtxtDest.RightMargin = CType(resources.GetObject("rtxtDest.RightMargin"), Integer)
        Me.rtxtDest.RightToLeft = CType(resources.GetObject("rtxtDest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rtxtDest.ScrollBars = CType(resources.GetObject("rtxtDest.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.rtxtDest.Size = CType(resources.GetObject("rtxtDest.Size"), System.Drawing.Size)
        Me.rtxtDest.TabIndex = CType(resources.GetObject("rtxtDest.TabIndex"), Integer)
        Me.rtxtDest.Text = resources.GetString("rtxtDest.Text")
        Me.rtxtDest.Visible = CType(resources.GetObject("rtxtDest.Visible"), Boolean)
        Me.rtxtDest.WordWrap = CType(resources.GetObject("rtxtDest.WordWrap"), Boolean)
        Me.rtxtDest.ZoomFactor = CType(resources.GetObject("rtxtDest.ZoomFactor"), Single)
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem6, Me.MenuItem23, Me.MenuItem7, Me.MenuItem25, Me.MenuItem24, Me.MenuItem26})
        Me.ContextMenu1.RightToLeft = CType(resources.GetObject("ContextMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem15, Me.MenuItem16, Me.MenuItem9, Me.MenuItem8})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem15
        '
        Me.MenuItem15.Enabled = CType(resources.GetObject("MenuItem15.Enabled"), Boolean)
        Me.MenuItem15.Index = 0
        Me.MenuItem15.Shortcut = CType(resources.GetObject("MenuItem15.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem15.ShowShortcut = CType(resources.GetObject("MenuItem15.ShowShortcut"), Boolean)
        Me.MenuItem15.Text = resources.GetString("MenuItem15.Text")
        Me.MenuItem15.Visible = CType(resources.GetObject("MenuItem15.Visible"), Boolean)
        '
        'MenuItem16
        '
        Me.MenuItem16.Enabled = CType(resources.GetObject("MenuItem16.Enabled"), Boolean)
        Me.MenuItem16.Index = 1
        Me.MenuItem16.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20, Me.MenuItem21, Me.MenuItem22})
        Me.MenuItem16.Shortcut = CType(resources.GetObject("MenuItem16.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem16.ShowShortcut = CType(resources.GetObject("MenuItem16.ShowShortcut"), Boolean)
        Me.MenuItem16.Text = resources.GetString("MenuItem16.Text")
        Me.MenuItem16.Visible = CType(resources.GetObject("MenuItem16.Visible"), Boolean)
        '
        'MenuItem17
        '
        Me.MenuItem17.Enabled = CType(resources.GetObject("MenuItem17.Enabled"), Boolean)
        Me.MenuItem17.Index = 0
        Me.MenuItem17.Shortcut = CType(resources.GetObject("MenuItem17.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem17.ShowShortcut = CType(resources.GetObject("MenuItem17.ShowShortcut"), Boolean)
        Me.MenuItem17.Text = resources.GetString("MenuItem17.Text")
        Me.MenuItem17.Visible = CType(resources.GetObject("MenuItem17.Visible"), Boolean)
        '
        'MenuItem18
        '
        Me.MenuItem18.Enabled = CType(resources.GetObject("MenuItem18.Enabled"), Boolean)
        Me.MenuItem18.Index = 1
        Me.MenuItem18.Shortcut = CType(resources.GetObject("MenuItem18.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem18.ShowShortcut = CType(resources.GetObject("MenuItem18.ShowShortcut"), Boolean)
        Me.MenuItem18.Text = resources.GetString("MenuItem18.Text")
        Me.MenuItem18.Visible = CType(resources.GetObject("MenuItem18.Visible"), Boolean)
        '
        'MenuItem19
        '
        Me.MenuItem19.Enabled = CType(resources.GetObject("MenuItem19.Enabled"), Boolean)
        Me.MenuItem19.Index = 2
        Me.MenuItem19.Shortcut = CType(resources.GetObject("MenuItem19.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem19.ShowShortcut = CType(resources.GetObject("MenuItem19.ShowShortcut"), Boolean)
        Me.MenuItem19.Text = resources.GetString("MenuItem19.Text")
        Me.MenuItem19.Visible = CType(resources.GetObject("MenuItem19.Visible"), Boolean)
        '
        'MenuItem20
        '
        Me.MenuItem20.Enabled = CType(resources.GetObject("MenuItem20.Enabled"), Boolean)
        Me.MenuItem20.Index = 3
        Me.MenuItem20.Shortcut = CType(resources.GetObject("MenuItem20.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem20.ShowShortcut = CType(resources.GetObject("MenuItem20.ShowShortcut"), Boolean)
        Me.MenuItem20.Text = resources.GetString("MenuItem20.Text")
        Me.MenuItem20.Visible = CType(resources.GetObject("MenuItem20.Visible"), Boolean)
        '
        'MenuItem21
        '
        Me.MenuItem21.Enabled = CType(resources.GetObject("MenuItem21.Enabled"), Boolean)
        Me.MenuItem21.Index = 4
        Me.MenuItem21.Shortcut = CType(resources.GetObject("MenuItem21.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem21.ShowShortcut = CType(resources.GetObject("MenuItem21.ShowShortcut"), Boolean)
        Me.MenuItem21.Text = resources.GetString("MenuItem21.Text")
        Me.MenuItem21.Visible = CType(resources.GetObject("MenuItem21.Visible"), Boolean)
        '
        'MenuItem22
        '
        Me.MenuItem22.Enabled = CType(resources.GetObject("MenuItem22.Enabled"), Boolean)
        Me.MenuItem22.Index = 5
        Me.MenuItem22.Shortcut = CType(resources.GetObject("MenuItem22.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem22.ShowShortcut = CType(resources.GetObject("MenuItem22.ShowShortcut"), Boolean)
        Me.MenuItem22.Text = resources.GetString("MenuItem22.Text")
        Me.MenuItem22.Visible = CType(resources.GetObject("MenuItem22.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 2
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14})
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 0
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 1
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 2
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'MenuItem13
        '
        Me.MenuItem13.Enabled = CType(resources.GetObject("MenuItem13.Enabled"), Boolean)
        Me.MenuItem13.Index = 3
        Me.MenuItem13.Shortcut = CType(resources.GetObject("MenuItem13.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem13.ShowShortcut = CType(resources.GetObject("MenuItem13.ShowShortcut"), Boolean)
        Me.MenuItem13.Text = resources.GetString("MenuItem13.Text")
        Me.MenuItem13.Visible = CType(resources.GetObject("MenuItem13.Visible"), Boolean)
        '
        'MenuItem14
        '
        Me.MenuItem14.Enabled = CType(resources.GetObject("MenuItem14.Enabled"), Boolean)
        Me.MenuItem14.Index = 4
        Me.MenuItem14.Shortcut = CType(resources.GetObject("MenuItem14.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem14.ShowShortcut = CType(resources.GetObject("MenuItem14.ShowShortcut"), Boolean)
        Me.MenuItem14.Text = resources.GetString("MenuItem14.Text")
        Me.MenuItem14.Visible = CType(resources.GetObject("MenuItem14.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 3
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 4
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'MenuItem23
        '
        Me.MenuItem23.Enabled = CType(resources.GetObject("MenuItem23.Enabled"), Boolean)
        Me.MenuItem23.Index = 6
        Me.MenuItem23.Shortcut = CType(resources.GetObject("MenuItem23.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem23.ShowShortcut = CType(resources.GetObject("MenuItem23.ShowShortcut"), Boolean)
        Me.MenuItem23.Text = resources.GetString("MenuItem23.Text")
        Me.MenuItem23.Visible = CType(resources.GetObject("MenuItem23.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 7
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'MenuItem25
        '
        Me.MenuItem25.Enabled = CType(resources.GetObject("MenuItem25.Enabled"), Boolean)
        Me.MenuItem25.Index = 8
        Me.MenuItem25.Shortcut = CType(resources.GetObject("MenuItem25.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem25.ShowShortcut = CType(resources.GetObject("MenuItem25.ShowShortcut"), Boolean)
        Me.MenuItem25.Text = resources.GetString("MenuItem25.Text")
        Me.MenuItem25.Visible = CType(resources.GetObject("MenuItem25.Visible"), Boolean)
        '
        'MenuItem24
        '
        Me.MenuItem24.Enabled = CType(resources.GetObject("MenuItem24.Enabled"), Boolean)
        Me.MenuItem24.Index = 9
        Me.MenuItem24.Shortcut = CType(resources.GetObject("MenuItem24.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem24.ShowShortcut = CType(resources.GetObject("MenuItem24.ShowShortcut"), Boolean)
        Me.MenuItem24.Text = resources.GetString("MenuItem24.Text")
        Me.MenuItem24.Visible = CType(resources.GetObject("MenuItem24.Visible"), Boolean)
        '
        'MenuItem26
        '
        Me.MenuItem26.Enabled = CType(resources.GetObject("MenuItem26.Enabled"), Boolean)
        Me.MenuItem26.Index = 10
        Me.MenuItem26.Shortcut = CType(resources.GetObject("MenuItem26.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem26.ShowShortcut = CType(resources.GetObject("MenuItem26.ShowShortcut"), Boolean)
        Me.MenuItem26.Text = resources.GetString("MenuItem26.Text")
        Me.MenuItem26.Visible = CType(resources.GetObject("MenuItem26.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'pipe
        '
        Me.pipe.AccessibleDescription = resources.GetString("pipe.AccessibleDescription")
        Me.pipe.AccessibleName = resources.GetString("pipe.AccessibleName")
        Me.pipe.Anchor = CType(resources.GetObject("pipe.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pipe.BackgroundImage = CType(resources.GetObject("pipe.BackgroundImage"), System.Drawing.Image)
        Me.pipe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pipe.Dock = CType(resources.GetObject("pipe.Dock"), System.Windows.Forms.DockStyle)
        Me.pipe.Enabled = CType(resources.GetObject("pipe.Enabled"), Boolean)
        Me.pipe.FlatStyle = CType(resources.GetObject("pipe.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.pipe.Font = CType(resources.GetObject("pipe.Font"), System.Drawing.Font)
        Me.pipe.ForeColor = System.Drawing.Color.White
        Me.pipe.Image = CType(resources.GetObject("pipe.Image"), System.Drawing.Image)
        Me.pipe.ImageAlign = CType(resources.GetObject("pipe.ImageAlign"), System.Drawing.ContentAlignment)
        Me.pipe.ImageIndex = CType(resources.GetObject("pipe.ImageIndex"), Integer)
        Me.pipe.ImeMode = CType(resources.GetObject("pipe.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pipe.Location = CType(resources.GetObject("pipe.Location"), System.Drawing.Point)
        Me.pipe.Name = "pipe"
        Me.pipe.RightToLeft = CType(resources.GetObject("pipe.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pipe.Size = CType(resources.GetObject("pipe.Size"), System.Drawing.Size)
        Me.pipe.TabIndex = CType(resources.GetObject("pipe.TabIndex"), Integer)
        Me.pipe.Tag = "(SE)"
        Me.pipe.Text = resources.GetString("pipe.Text")
        Me.pipe.TextAlign = CType(resources.GetObject("pipe.TextAlign"), System.Drawing.ContentAlignment)
        Me.pipe.Visible = CType(resources.GetObject("pipe.Visible"), Boolean)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "rtf"
        Me.SaveFileDialog1.Filter = resources.GetString("SaveFileDialog1.Filter")
        Me.SaveFileDialog1.Title = resources.GetString("SaveFileDialog1.Title")
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.pipe)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtxtDest)
        Me.Controls.Add(Me.space)
        Me.Controls.Add(Me.backspace)
        Me.Controls.Add(Me.shift)
        Me.Controls.Add(Me.bs)
        Me.Controls.Add(Me.period)
        Me.Controls.Add(Me.comma)
        Me.Controls.Add(Me.m)
        Me.Controls.Add(Me.n)
        Me.Controls.Add(Me.b)
        Me.Controls.Add(Me.v)
        Me.Controls.Add(Me.c)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.z)
        Me.Controls.Add(Me.quot)
        Me.Controls.Add(Me.sc)
        Me.Controls.Add(Me.l)
        Me.Controls.Add(Me.k)
        Me.Controls.Add(Me.j)
        Me.Controls.Add(Me.h)
        Me.Controls.Add(Me.g)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.d)
        Me.Controls.Add(Me.s)
        Me.Controls.Add(Me.a)
        Me.Controls.Add(Me.rb)
        Me.Controls.Add(Me.lb)
        Me.Controls.Add(Me.p)
        Me.Controls.Add(Me.o)
        Me.Controls.Add(Me.i)
        Me.Controls.Add(Me.u)
        Me.Controls.Add(Me.y)
        Me.Controls.Add(Me.t)
        Me.Controls.Add(Me.r)
        Me.Controls.Add(Me.ekey)
        Me.Controls.Add(Me.w)
        Me.Controls.Add(Me.q)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
