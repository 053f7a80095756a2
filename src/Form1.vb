<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control used by this form's handlers is created in InitializeComponent, so code that
    ''' touches a control must run after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so the managed component
            ' container is left alone. The null check covers a form that never filled the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is still disposed even if disposing the components
            ' throws.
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
        Me.ThirteenForm1 = New _APP__Sprite_Viewer__v1._0_.ThirteenForm()
        Me.BT_Next = New _APP__Sprite_Viewer__v1._0_.ThirteenButton()
        Me.BT_Back = New _APP__Sprite_Viewer__v1._0_.ThirteenButton()
        Me.ThirteenComboBox1 = New _APP__Sprite_Viewer__v1._0_.ThirteenComboBox()
        Me.ThirteenButton1 = New _APP__Sprite_Viewer__v1._0_.ThirteenButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New _APP__Sprite_Viewer__v1._0_.ThirteenTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New _APP__Sprite_Viewer__v1._0_.ThirteenComboBox()
        Me.ThirteenControlBox1 = New _APP__Sprite_Viewer__v1._0_.ThirteenControlBox()
        Me.ThirteenForm1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ThirteenForm1
        '
        Me.ThirteenForm1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenForm1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenForm.ColorSchemes.Dark
        Me.ThirteenForm1.Controls.Add(Me.BT_Next)
        Me.ThirteenForm1.Controls.Add(Me.BT_Back)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenComboBox1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenButton1)
        Me.ThirteenForm1.Controls.Add(Me.ListBox1)
        Me.ThirteenForm1.Controls.Add(Me.Label1)
        Me.ThirteenForm1.Controls.Add(Me.TextBox1)
        Me.ThirteenForm1.Controls.Add(Me.PictureBox1)
        Me.ThirteenForm1.Controls.Add(Me.ComboBox1)
        Me.ThirteenForm1.Controls.Add(Me.ThirteenControlBox1)
        Me.ThirteenForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirteenForm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenForm1.ForeColor = System.Drawing.Color.White
        Me.ThirteenForm1.Location = New System.Drawing.Point(0, 0)
        Me.ThirteenForm1.Name = "ThirteenForm1"
        Me.ThirteenForm1.Size = New System.Drawing.Size(728, 595)
        Me.ThirteenForm1.TabIndex = 0
        Me.ThirteenForm1.Text = "[APP] Sprite Viewer [v1.0]"
        '
        'BT_Next
        '
        Me.BT_Next.AccentColor = System.Drawing.Color.DodgerBlue
        Me.BT_Next.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_Next.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BT_Next.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenButton.ColorSchemes.Dark
        Me.BT_Next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Next.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BT_Next.ForeColor = System.Drawing.Color.White
        Me.BT_Next.Location = New System.Drawing.Point(626, 72)
        Me.BT_Next.Name = "BT_Next"
        Me.BT_Next.Size = New System.Drawing.Size(90, 23)
        Me.BT_Next.TabIndex = 10
        Me.BT_Next.Text = ">>"
        Me.BT_Next.UseVisualStyleBackColor = True
        '
        'BT_Back
        '
        Me.BT_Back.AccentColor = System.Drawing.Color.DodgerBlue
        Me.BT_Back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BT_Back.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenButton.ColorSchemes.Dark
        Me.BT_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BT_Back.ForeColor = System.Drawing.Color.White
        Me.BT_Back.Location = New System.Drawing.Point(530, 72)
        Me.BT_Back.Name = "BT_Back"
        Me.BT_Back.Size = New System.Drawing.Size(90, 23)
        Me.BT_Back.TabIndex = 9
        Me.BT_Back.Text = "<<"
        Me.BT_Back.UseVisualStyleBackColor = True
        '
        'ThirteenComboBox1
        '
        Me.ThirteenComboBox1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenComboBox1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenComboBox.ColorSchemes.Dark
        Me.ThirteenComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ThirteenComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThirteenComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirteenComboBox1.ForeColor = System.Drawing.Color.White
        Me.ThirteenComboBox1.FormattingEnabled = True
        Me.ThirteenComboBox1.Items.AddRange(New Object() {"Normal", "Centered", "Stretched"})
        Me.ThirteenComboBox1.Location = New System.Drawing.Point(530, 39)
        Me.ThirteenComboBox1.Name = "ThirteenComboBox1"
        Me.ThirteenComboBox1.Size = New System.Drawing.Size(186, 27)
        Me.ThirteenComboBox1.TabIndex = 8
        '
        'ThirteenButton1
        '
        Me.ThirteenButton1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenButton1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenButton.ColorSchemes.Dark
        Me.ThirteenButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirteenButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ThirteenButton1.ForeColor = System.Drawing.Color.White
        Me.ThirteenButton1.Location = New System.Drawing.Point(530, 561)
        Me.ThirteenButton1.Name = "ThirteenButton1"
        Me.ThirteenButton1.Size = New System.Drawing.Size(101, 23)
        Me.ThirteenButton1.TabIndex = 7
        Me.ThirteenButton1.Text = "Copy"
        Me.ThirteenButton1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(530, 104)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(186, 416)
        Me.ListBox1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(637, 561)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenTextBox.ColorSchemes.Dark
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(530, 533)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 22)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(12, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(512, 512)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ComboBox1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenComboBox.ColorSchemes.Dark
        Me.ComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"intro1.txd", "intro2.txd", "INTRO3.TXD", "intro4.txd", "LD_BEAT.txd", "LD_BUM.txd", "LD_CARD.txd", "LD_CHAT.txd", "LD_DRV.txd", "LD_DUAL.txd", "ld_grav.txd", "LD_NONE.txd", "LD_OTB.txd", "LD_OTB2.txd", "LD_PLAN.txd", "LD_POKE.txd", "LD_POOL.txd", "LD_RACE.txd", "LD_RCE1.txd", "LD_RCE2.txd", "LD_RCE3.txd", "LD_RCE4.txd", "LD_RCE5.txd", "LD_ROUL.txd", "ld_shtr.txd", "LD_SLOT.txd", "LD_TATT.txd", "load0uk.txd", "loadsc0.txd", "loadsc1.txd", "loadsc2.txd", "loadsc3.txd", "loadsc4.txd", "loadsc5.txd", "loadsc6.txd", "loadsc7.txd", "loadsc8.txd", "loadsc9.txd", "loadsc10.txd", "loadsc11.txd", "loadsc12.txd", "loadsc13.txd", "loadsc14.txd", "LOADSCS.txd", "LOADSUK.txd", "outro.txd", "splash1.txd", "splash2.txd"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(512, 27)
        Me.ComboBox1.TabIndex = 1
        '
        'ThirteenControlBox1
        '
        Me.ThirteenControlBox1.AccentColor = System.Drawing.Color.DodgerBlue
        Me.ThirteenControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThirteenControlBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ThirteenControlBox1.ColorScheme = _APP__Sprite_Viewer__v1._0_.ThirteenControlBox.ColorSchemes.Dark
        Me.ThirteenControlBox1.ForeColor = System.Drawing.Color.White
        Me.ThirteenControlBox1.Location = New System.Drawing.Point(625, 3)
        Me.ThirteenControlBox1.Name = "ThirteenControlBox1"
        Me.ThirteenControlBox1.Size = New System.Drawing.Size(100, 25)
        Me.ThirteenControlBox1.TabIndex = 0
        Me.ThirteenControlBox1.Text = "ThirteenControlBox1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 595)
        Me.Controls.Add(Me.ThirteenForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "[APP] Sprite Viewer [v1.0] - By Sample Author"
        Me.ThirteenForm1.ResumeLayout(False)
        Me.ThirteenForm1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses. Every other
    ''' control sits inside ThirteenForm1, which docks to fill the borderless form, so its themed
    ''' surface is the whole window.
    ''' </summary>
    Friend WithEvents ThirteenForm1 As _APP__Sprite_Viewer__v1._0_.ThirteenForm
    Friend WithEvents ComboBox1 As _APP__Sprite_Viewer__v1._0_.ThirteenComboBox
    Friend WithEvents ThirteenControlBox1 As _APP__Sprite_Viewer__v1._0_.ThirteenControlBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As _APP__Sprite_Viewer__v1._0_.ThirteenTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ThirteenButton1 As ThirteenButton
    Friend WithEvents ThirteenComboBox1 As _APP__Sprite_Viewer__v1._0_.ThirteenComboBox
    Friend WithEvents BT_Back As ThirteenButton
    Friend WithEvents BT_Next As ThirteenButton

    Private MaxItem As Integer

    ''' <summary>
    ''' Runs once on Load, after the constructor has built every control and before the first paint,
    ''' so the designer's item lists are already filled.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 is "intro1.txd". Setting SelectedIndex raises SelectedIndexChanged before the
        ' form shows, and throws if the list is empty.
        ComboBox1.SelectedIndex = 0
        ' Index 1 is "Centered", matching the picture box's designer SizeMode of CenterImage; keep
        ' both in step if the mode list is reordered.
        ThirteenComboBox1.SelectedIndex = 1
    End Sub
End Class
