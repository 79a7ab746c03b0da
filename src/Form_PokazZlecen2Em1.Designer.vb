<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PokazZlecen2Em1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_PokazZlecen2Em1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Procent = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_Razem = New System.Windows.Forms.Label()
        Me.Label_KRobocizny = New System.Windows.Forms.Label()
        Me.Label_Zysk = New System.Windows.Forms.Label()
        Me.Label_KObcych = New System.Windows.Forms.Label()
        Me.Label_KMaterialow = New System.Windows.Forms.Label()
        Me.Label_Godzina = New System.Windows.Forms.Label()
        Me.Label_DoKonca = New System.Windows.Forms.Label()
        Me.Label_Termin = New System.Windows.Forms.Label()
        Me.Label_Zlecenie = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_Razem111 = New System.Windows.Forms.Label()
        Me.Label_Razem11 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label_Strata = New System.Windows.Forms.Label()
        Me.Label_Razem1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label_NRZlecenia = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Autor = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Konfiguracja = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Zlecenie:"
        Me.Label1.UseWaitCursor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label2.Location = New System.Drawing.Point(6, 54)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Koszt materiałów:"
        Me.Label2.UseWaitCursor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label3.Location = New System.Drawing.Point(6, 92)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Koszt usług obcych:"
        Me.Label3.UseWaitCursor = True
        '
        'Label_Procent
        '
        Me.Label_Procent.AutoSize = True
        Me.Label_Procent.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label_Procent.Location = New System.Drawing.Point(6, 130)
        Me.Label_Procent.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Procent.Name = "Label_Procent"
        Me.Label_Procent.Size = New System.Drawing.Size(154, 25)
        Me.Label_Procent.TabIndex = 3
        Me.Label_Procent.Text = "Zysk firmy 5%:"
        Me.Label_Procent.UseWaitCursor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label5.Location = New System.Drawing.Point(6, 168)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Koszt robocizny:"
        Me.Label5.UseWaitCursor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(6, 219)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Razem:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseWaitCursor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label11.Location = New System.Drawing.Point(4, 19)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 25)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Termin:"
        Me.Label11.UseWaitCursor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label12.Location = New System.Drawing.Point(4, 63)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 25)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Do końca:"
        Me.Label12.UseWaitCursor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label13.Location = New System.Drawing.Point(6, 16)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 25)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Koszt 1 rgb:"
        Me.Label13.UseWaitCursor = True
        '
        'Label_Razem
        '
        Me.Label_Razem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem.Location = New System.Drawing.Point(228, 219)
        Me.Label_Razem.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Razem.Name = "Label_Razem"
        Me.Label_Razem.Size = New System.Drawing.Size(224, 31)
        Me.Label_Razem.TabIndex = 23
        Me.Label_Razem.Text = "0"
        Me.Label_Razem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Razem.UseWaitCursor = True
        '
        'Label_KRobocizny
        '
        Me.Label_KRobocizny.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_KRobocizny.Location = New System.Drawing.Point(269, 165)
        Me.Label_KRobocizny.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_KRobocizny.Name = "Label_KRobocizny"
        Me.Label_KRobocizny.Size = New System.Drawing.Size(149, 31)
        Me.Label_KRobocizny.TabIndex = 26
        Me.Label_KRobocizny.Text = "0"
        Me.Label_KRobocizny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_KRobocizny.UseWaitCursor = True
        '
        'Label_Zysk
        '
        Me.Label_Zysk.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Zysk.Location = New System.Drawing.Point(269, 128)
        Me.Label_Zysk.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Zysk.Name = "Label_Zysk"
        Me.Label_Zysk.Size = New System.Drawing.Size(149, 31)
        Me.Label_Zysk.TabIndex = 27
        Me.Label_Zysk.Text = "0"
        Me.Label_Zysk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Zysk.UseWaitCursor = True
        '
        'Label_KObcych
        '
        Me.Label_KObcych.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_KObcych.Location = New System.Drawing.Point(269, 91)
        Me.Label_KObcych.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_KObcych.Name = "Label_KObcych"
        Me.Label_KObcych.Size = New System.Drawing.Size(149, 31)
        Me.Label_KObcych.TabIndex = 28
        Me.Label_KObcych.Text = "0"
        Me.Label_KObcych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_KObcych.UseWaitCursor = True
        '
        'Label_KMaterialow
        '
        Me.Label_KMaterialow.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_KMaterialow.Location = New System.Drawing.Point(269, 54)
        Me.Label_KMaterialow.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_KMaterialow.Name = "Label_KMaterialow"
        Me.Label_KMaterialow.Size = New System.Drawing.Size(149, 31)
        Me.Label_KMaterialow.TabIndex = 29
        Me.Label_KMaterialow.Text = "0"
        Me.Label_KMaterialow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_KMaterialow.UseWaitCursor = True
        '
        'Label_Godzina
        '
        Me.Label_Godzina.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Godzina.Location = New System.Drawing.Point(269, 17)
        Me.Label_Godzina.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Godzina.Name = "Label_Godzina"
        Me.Label_Godzina.Size = New System.Drawing.Size(149, 31)
        Me.Label_Godzina.TabIndex = 30
        Me.Label_Godzina.Text = "0"
        Me.Label_Godzina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Godzina.UseWaitCursor = True
        '
        'Label_DoKonca
        '
        Me.Label_DoKonca.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DoKonca.Location = New System.Drawing.Point(133, 63)
        Me.Label_DoKonca.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_DoKonca.Name = "Label_DoKonca"
        Me.Label_DoKonca.Size = New System.Drawing.Size(199, 31)
        Me.Label_DoKonca.TabIndex = 31
        Me.Label_DoKonca.Text = "0"
        Me.Label_DoKonca.UseWaitCursor = True
        '
        'Label_Termin
        '
        Me.Label_Termin.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Termin.Location = New System.Drawing.Point(133, 19)
        Me.Label_Termin.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Termin.Name = "Label_Termin"
        Me.Label_Termin.Size = New System.Drawing.Size(199, 31)
        Me.Label_Termin.TabIndex = 32
        Me.Label_Termin.UseWaitCursor = True
        '
        'Label_Zlecenie
        '
        Me.Label_Zlecenie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Zlecenie.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Zlecenie.Location = New System.Drawing.Point(6, 42)
        Me.Label_Zlecenie.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Zlecenie.Name = "Label_Zlecenie"
        Me.Label_Zlecenie.Size = New System.Drawing.Size(516, 31)
        Me.Label_Zlecenie.TabIndex = 33
        Me.Label_Zlecenie.UseWaitCursor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label_Razem111)
        Me.GroupBox1.Controls.Add(Me.Label_Razem11)
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label_Strata)
        Me.GroupBox1.Controls.Add(Me.Label_Razem1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 268)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1001, 488)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'Label_Razem111
        '
        Me.Label_Razem111.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem111.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem111.Location = New System.Drawing.Point(594, 444)
        Me.Label_Razem111.Name = "Label_Razem111"
        Me.Label_Razem111.Size = New System.Drawing.Size(109, 31)
        Me.Label_Razem111.TabIndex = 26
        Me.Label_Razem111.Text = "0"
        Me.Label_Razem111.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label_Razem111.UseWaitCursor = True
        '
        'Label_Razem11
        '
        Me.Label_Razem11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem11.Location = New System.Drawing.Point(362, 444)
        Me.Label_Razem11.Name = "Label_Razem11"
        Me.Label_Razem11.Size = New System.Drawing.Size(211, 31)
        Me.Label_Razem11.TabIndex = 25
        Me.Label_Razem11.Text = "0"
        Me.Label_Razem11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label_Razem11.UseWaitCursor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(9, 72)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(985, 349)
        Me.FlowLayoutPanel1.TabIndex = 24
        Me.FlowLayoutPanel1.UseWaitCursor = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(832, 444)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label39.Size = New System.Drawing.Size(33, 31)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "zł"
        Me.Label39.UseWaitCursor = True
        '
        'Label_Strata
        '
        Me.Label_Strata.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Strata.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Strata.ForeColor = System.Drawing.Color.Red
        Me.Label_Strata.Location = New System.Drawing.Point(898, 442)
        Me.Label_Strata.Name = "Label_Strata"
        Me.Label_Strata.Size = New System.Drawing.Size(92, 31)
        Me.Label_Strata.TabIndex = 19
        Me.Label_Strata.Text = "(strata)"
        Me.Label_Strata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Strata.UseWaitCursor = True
        '
        'Label_Razem1
        '
        Me.Label_Razem1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem1.Location = New System.Drawing.Point(723, 444)
        Me.Label_Razem1.Name = "Label_Razem1"
        Me.Label_Razem1.Size = New System.Drawing.Size(103, 31)
        Me.Label_Razem1.TabIndex = 12
        Me.Label_Razem1.Text = "0"
        Me.Label_Razem1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label_Razem1.UseWaitCursor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(6, 444)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 25)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Razem:"
        Me.Label10.UseWaitCursor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label9.Location = New System.Drawing.Point(589, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(175, 29)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Przepracowane"
        Me.Label9.UseWaitCursor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label8.Location = New System.Drawing.Point(474, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 29)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Zadane"
        Me.Label8.UseWaitCursor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 29)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Wykonawcy"
        Me.Label7.UseWaitCursor = True
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(995, 469)
        Me.ShapeContainer2.TabIndex = 16
        Me.ShapeContainer2.TabStop = False
        Me.ShapeContainer2.UseWaitCursor = True
        '
        'LineShape3
        '
        Me.LineShape3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape3.BorderWidth = 5
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.UseWaitCursor = True
        Me.LineShape3.X1 = 4
        Me.LineShape3.X2 = 990
        Me.LineShape3.Y1 = 42
        Me.LineShape3.Y2 = 42
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderWidth = 5
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.UseWaitCursor = True
        Me.LineShape2.X1 = 4
        Me.LineShape2.X2 = 989
        Me.LineShape2.Y1 = 417
        Me.LineShape2.Y2 = 417
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label_Godzina)
        Me.GroupBox2.Controls.Add(Me.Label_KMaterialow)
        Me.GroupBox2.Controls.Add(Me.Label_KObcych)
        Me.GroupBox2.Controls.Add(Me.Label_Zysk)
        Me.GroupBox2.Controls.Add(Me.Label_KRobocizny)
        Me.GroupBox2.Controls.Add(Me.Label_Razem)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label_Procent)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox2.Location = New System.Drawing.Point(545, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 255)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label36.Location = New System.Drawing.Point(424, 169)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 25)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "zł"
        Me.Label36.UseWaitCursor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label35.Location = New System.Drawing.Point(424, 132)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 25)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "zł"
        Me.Label35.UseWaitCursor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label34.Location = New System.Drawing.Point(424, 95)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 25)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "zł"
        Me.Label34.UseWaitCursor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label33.Location = New System.Drawing.Point(424, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 25)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "zł"
        Me.Label33.UseWaitCursor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label32.Location = New System.Drawing.Point(424, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 25)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "zł"
        Me.Label32.UseWaitCursor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(461, 236)
        Me.ShapeContainer1.TabIndex = 31
        Me.ShapeContainer1.TabStop = False
        Me.ShapeContainer1.UseWaitCursor = True
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderWidth = 5
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.UseWaitCursor = True
        Me.LineShape1.X1 = 6
        Me.LineShape1.X2 = 454
        Me.LineShape1.Y1 = 191
        Me.LineShape1.Y2 = 191
        '
        'Label_NRZlecenia
        '
        Me.Label_NRZlecenia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_NRZlecenia.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label_NRZlecenia.Location = New System.Drawing.Point(392, 11)
        Me.Label_NRZlecenia.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_NRZlecenia.Name = "Label_NRZlecenia"
        Me.Label_NRZlecenia.Size = New System.Drawing.Size(130, 31)
        Me.Label_NRZlecenia.TabIndex = 36
        Me.Label_NRZlecenia.Text = "(0/0)"
        Me.Label_NRZlecenia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_NRZlecenia.UseWaitCursor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_Termin)
        Me.GroupBox4.Controls.Add(Me.Label_DoKonca)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 92)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(528, 110)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label_NRZlecenia)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label_Zlecenie)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(528, 81)
        Me.GroupBox5.TabIndex = 39
        Me.GroupBox5.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ToolStrip6)
        Me.GroupBox7.Location = New System.Drawing.Point(400, 208)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(139, 52)
        Me.GroupBox7.TabIndex = 41
        Me.GroupBox7.TabStop = False
        '
        'ToolStrip6
        '
        Me.ToolStrip6.AllowMerge = False
        Me.ToolStrip6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3, Me.TSB_Autor, Me.TSB_Konfiguracja, Me.ToolStripButton1})
        Me.ToolStrip6.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip6.Size = New System.Drawing.Size(133, 33)
        Me.ToolStrip6.TabIndex = 11
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 30)
        Me.ToolStripButton2.ToolTipText = "Zakończ program"
        '
        'TSB_Autor
        '
        Me.TSB_Autor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Autor.Image = CType(resources.GetObject("TSB_Autor.Image"), System.Drawing.Image)
        Me.TSB_Autor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Autor.Name = "TSB_Autor"
        Me.TSB_Autor.Size = New System.Drawing.Size(23, 30)
        Me.TSB_Autor.Text = "Autor"
        Me.TSB_Autor.ToolTipText = "O autorze"
        '
        'TSB_Konfiguracja
        '
        Me.TSB_Konfiguracja.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Konfiguracja.Image = CType(resources.GetObject("TSB_Konfiguracja.Image"), System.Drawing.Image)
        Me.TSB_Konfiguracja.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Konfiguracja.Name = "TSB_Konfiguracja"
        Me.TSB_Konfiguracja.Size = New System.Drawing.Size(23, 30)
        Me.TSB_Konfiguracja.Text = "Konfiguracja"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(27, 30)
        Me.ToolStripButton1.Text = "1/2"
        Me.ToolStripButton1.ToolTipText = "Jeden lub 2 ekrany"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Timer3
        '
        Me.Timer3.Interval = 10000
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = Global.JK_Pokaz_Zlecen.My.Resources.Resources.DRUKUJ
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 30)
        Me.ToolStripButton3.Text = "Drukuj"
        Me.ToolStripButton3.ToolTipText = "Drukuj"
        '
        'Form_PokazZlecen2Em1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_PokazZlecen2Em1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JK_Pokaz_Zlecen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Procent As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_Razem As System.Windows.Forms.Label
    Friend WithEvents Label_KRobocizny As System.Windows.Forms.Label
    Friend WithEvents Label_Zysk As System.Windows.Forms.Label
    Friend WithEvents Label_KObcych As System.Windows.Forms.Label
    Friend WithEvents Label_KMaterialow As System.Windows.Forms.Label
    Friend WithEvents Label_Godzina As System.Windows.Forms.Label
    Friend WithEvents Label_DoKonca As System.Windows.Forms.Label
    Friend WithEvents Label_Termin As System.Windows.Forms.Label
    Friend WithEvents Label_Zlecenie As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label_NRZlecenia As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSB_Autor As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_Konfiguracja As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label_Strata As System.Windows.Forms.Label
    Friend WithEvents Label_Razem1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label_Razem111 As System.Windows.Forms.Label
    Friend WithEvents Label_Razem11 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
End Class
