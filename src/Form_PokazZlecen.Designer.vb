<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PokazZlecen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_PokazZlecen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Procent = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Razem1111 = New System.Windows.Forms.Label()
        Me.Label_Razem11 = New System.Windows.Forms.Label()
        Me.Label_Razem111 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel111 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label39 = New System.Windows.Forms.Label()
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label_OpisZlecenia = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Autor = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Konfiguracja = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Planowany budżet na zlecenie:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label2.Location = New System.Drawing.Point(4, 65)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Koszt materiałów:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label3.Location = New System.Drawing.Point(4, 109)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Koszt usług obcych:"
        '
        'Label_Procent
        '
        Me.Label_Procent.AutoSize = True
        Me.Label_Procent.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label_Procent.Location = New System.Drawing.Point(4, 153)
        Me.Label_Procent.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Procent.Name = "Label_Procent"
        Me.Label_Procent.Size = New System.Drawing.Size(154, 25)
        Me.Label_Procent.TabIndex = 3
        Me.Label_Procent.Text = "Zysk firmy 0%:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label5.Location = New System.Drawing.Point(4, 191)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Koszt robocizny:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(6, 302)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Razem:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label11.Location = New System.Drawing.Point(4, 23)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 25)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Termin:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label12.Location = New System.Drawing.Point(4, 67)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 25)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Do końca:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label13.Location = New System.Drawing.Point(4, 17)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 25)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Koszt 1 rgb:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Underline)
        Me.Label14.Location = New System.Drawing.Point(4, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(232, 25)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Informacje do zlecenia:"
        '
        'Label_Razem
        '
        Me.Label_Razem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem.Location = New System.Drawing.Point(138, 302)
        Me.Label_Razem.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Razem.Name = "Label_Razem"
        Me.Label_Razem.Size = New System.Drawing.Size(194, 31)
        Me.Label_Razem.TabIndex = 23
        Me.Label_Razem.Text = "0"
        Me.Label_Razem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_KRobocizny
        '
        Me.Label_KRobocizny.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_KRobocizny.Location = New System.Drawing.Point(11, 222)
        Me.Label_KRobocizny.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_KRobocizny.Name = "Label_KRobocizny"
        Me.Label_KRobocizny.Size = New System.Drawing.Size(295, 31)
        Me.Label_KRobocizny.TabIndex = 26
        Me.Label_KRobocizny.Text = "0"
        Me.Label_KRobocizny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Zysk
        '
        Me.Label_Zysk.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Zysk.Location = New System.Drawing.Point(200, 150)
        Me.Label_Zysk.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Zysk.Name = "Label_Zysk"
        Me.Label_Zysk.Size = New System.Drawing.Size(106, 31)
        Me.Label_Zysk.TabIndex = 27
        Me.Label_Zysk.Text = "0"
        Me.Label_Zysk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_KObcych
        '
        Me.Label_KObcych.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_KObcych.Location = New System.Drawing.Point(200, 106)
        Me.Label_KObcych.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_KObcych.Name = "Label_KObcych"
        Me.Label_KObcych.Size = New System.Drawing.Size(106, 31)
        Me.Label_KObcych.TabIndex = 28
        Me.Label_KObcych.Text = "0"
        Me.Label_KObcych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_KMaterialow
        '
        Me.Label_KMaterialow.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_KMaterialow.Location = New System.Drawing.Point(200, 62)
        Me.Label_KMaterialow.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_KMaterialow.Name = "Label_KMaterialow"
        Me.Label_KMaterialow.Size = New System.Drawing.Size(106, 31)
        Me.Label_KMaterialow.TabIndex = 29
        Me.Label_KMaterialow.Text = "0"
        Me.Label_KMaterialow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Godzina
        '
        Me.Label_Godzina.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Godzina.Location = New System.Drawing.Point(200, 14)
        Me.Label_Godzina.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Godzina.Name = "Label_Godzina"
        Me.Label_Godzina.Size = New System.Drawing.Size(106, 31)
        Me.Label_Godzina.TabIndex = 30
        Me.Label_Godzina.Text = "0"
        Me.Label_Godzina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DoKonca
        '
        Me.Label_DoKonca.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DoKonca.Location = New System.Drawing.Point(133, 67)
        Me.Label_DoKonca.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_DoKonca.Name = "Label_DoKonca"
        Me.Label_DoKonca.Size = New System.Drawing.Size(199, 31)
        Me.Label_DoKonca.TabIndex = 31
        Me.Label_DoKonca.Text = "0"
        '
        'Label_Termin
        '
        Me.Label_Termin.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Termin.Location = New System.Drawing.Point(133, 23)
        Me.Label_Termin.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Termin.Name = "Label_Termin"
        Me.Label_Termin.Size = New System.Drawing.Size(199, 31)
        Me.Label_Termin.TabIndex = 32
        '
        'Label_Zlecenie
        '
        Me.Label_Zlecenie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Zlecenie.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Zlecenie.Location = New System.Drawing.Point(279, 14)
        Me.Label_Zlecenie.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_Zlecenie.Name = "Label_Zlecenie"
        Me.Label_Zlecenie.Size = New System.Drawing.Size(440, 31)
        Me.Label_Zlecenie.TabIndex = 33
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label_Razem1111)
        Me.GroupBox1.Controls.Add(Me.Label_Razem11)
        Me.GroupBox1.Controls.Add(Me.Label_Razem111)
        Me.GroupBox1.Controls.Add(Me.FlowLayoutPanel111)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label_Razem1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox1.Location = New System.Drawing.Point(358, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(654, 467)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(134, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(117, 69)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Planowane godziny"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(250, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 60)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Planowany koszt (zł)"
        '
        'Label_Razem1111
        '
        Me.Label_Razem1111.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem1111.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem1111.Location = New System.Drawing.Point(103, 427)
        Me.Label_Razem1111.Name = "Label_Razem1111"
        Me.Label_Razem1111.Size = New System.Drawing.Size(115, 31)
        Me.Label_Razem1111.TabIndex = 26
        Me.Label_Razem1111.Text = "0"
        Me.Label_Razem1111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Razem11
        '
        Me.Label_Razem11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem11.Location = New System.Drawing.Point(226, 427)
        Me.Label_Razem11.Name = "Label_Razem11"
        Me.Label_Razem11.Size = New System.Drawing.Size(115, 31)
        Me.Label_Razem11.TabIndex = 25
        Me.Label_Razem11.Text = "0"
        Me.Label_Razem11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Razem111
        '
        Me.Label_Razem111.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem111.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem111.Location = New System.Drawing.Point(364, 427)
        Me.Label_Razem111.Name = "Label_Razem111"
        Me.Label_Razem111.Size = New System.Drawing.Size(115, 31)
        Me.Label_Razem111.TabIndex = 24
        Me.Label_Razem111.Text = "0"
        Me.Label_Razem111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FlowLayoutPanel111
        '
        Me.FlowLayoutPanel111.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel111.AutoScroll = True
        Me.FlowLayoutPanel111.Location = New System.Drawing.Point(6, 94)
        Me.FlowLayoutPanel111.Name = "FlowLayoutPanel111"
        Me.FlowLayoutPanel111.Size = New System.Drawing.Size(641, 310)
        Me.FlowLayoutPanel111.TabIndex = 23
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(616, 427)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label39.Size = New System.Drawing.Size(32, 31)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "zł"
        '
        'Label_Razem1
        '
        Me.Label_Razem1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Razem1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label_Razem1.Location = New System.Drawing.Point(495, 427)
        Me.Label_Razem1.Name = "Label_Razem1"
        Me.Label_Razem1.Size = New System.Drawing.Size(115, 31)
        Me.Label_Razem1.TabIndex = 21
        Me.Label_Razem1.Text = "0"
        Me.Label_Razem1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(6, 427)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 25)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Razem:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(500, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 75)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Rozbieżności względem planu"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(372, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 60)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Rzeczywisty koszt (zł)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 69)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Planowany wykonawca"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(648, 448)
        Me.ShapeContainer2.TabIndex = 16
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape3.BorderWidth = 5
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.UseWaitCursor = True
        Me.LineShape3.X1 = 3
        Me.LineShape3.X2 = 642
        Me.LineShape3.Y1 = 72
        Me.LineShape3.Y2 = 72
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderWidth = 5
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.UseWaitCursor = True
        Me.LineShape2.X1 = 3
        Me.LineShape2.X2 = 643
        Me.LineShape2.Y1 = 395
        Me.LineShape2.Y2 = 395
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label33)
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
        Me.GroupBox2.Location = New System.Drawing.Point(11, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 344)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label36.Location = New System.Drawing.Point(309, 225)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 25)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "zł"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label35.Location = New System.Drawing.Point(309, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 25)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "zł"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label34.Location = New System.Drawing.Point(309, 109)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 25)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "zł"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label33.Location = New System.Drawing.Point(309, 65)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 25)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "zł"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.Label32.Location = New System.Drawing.Point(309, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 25)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "zł"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(335, 325)
        Me.ShapeContainer1.TabIndex = 31
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderWidth = 5
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.UseWaitCursor = True
        Me.LineShape1.X1 = 6
        Me.LineShape1.X2 = 328
        Me.LineShape1.Y1 = 271
        Me.LineShape1.Y2 = 271
        '
        'Label_NRZlecenia
        '
        Me.Label_NRZlecenia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_NRZlecenia.Font = New System.Drawing.Font("Tahoma", 15.75!)
        Me.Label_NRZlecenia.Location = New System.Drawing.Point(6, 13)
        Me.Label_NRZlecenia.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Label_NRZlecenia.Name = "Label_NRZlecenia"
        Me.Label_NRZlecenia.Size = New System.Drawing.Size(124, 31)
        Me.Label_NRZlecenia.TabIndex = 36
        Me.Label_NRZlecenia.Text = "(0/0)"
        Me.Label_NRZlecenia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Controls.Add(Me.FlowLayoutPanel2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 530)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1001, 226)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.Controls.Add(Me.Label_OpisZlecenia)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 81)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(990, 133)
        Me.FlowLayoutPanel2.TabIndex = 27
        '
        'Label_OpisZlecenia
        '
        Me.Label_OpisZlecenia.AutoSize = True
        Me.Label_OpisZlecenia.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label_OpisZlecenia.Location = New System.Drawing.Point(3, 3)
        Me.Label_OpisZlecenia.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_OpisZlecenia.Name = "Label_OpisZlecenia"
        Me.Label_OpisZlecenia.Size = New System.Drawing.Size(0, 29)
        Me.Label_OpisZlecenia.TabIndex = 26
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_Termin)
        Me.GroupBox4.Controls.Add(Me.Label_DoKonca)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 57)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(341, 117)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label_Zlecenie)
        Me.GroupBox5.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(725, 52)
        Me.GroupBox5.TabIndex = 39
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label_NRZlecenia)
        Me.GroupBox6.Location = New System.Drawing.Point(740, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(136, 52)
        Me.GroupBox6.TabIndex = 40
        Me.GroupBox6.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.ToolStrip6)
        Me.GroupBox7.Location = New System.Drawing.Point(876, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 52)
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
        Me.ToolStrip6.Size = New System.Drawing.Size(130, 33)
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
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 30)
        Me.ToolStripButton3.Text = "Autor"
        Me.ToolStripButton3.ToolTipText = "O autorze"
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
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.LawnGreen
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 27)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(988, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 28
        Me.ProgressBar1.Value = 95
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(96, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "10"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(188, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 13)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "20"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(293, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "30"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(390, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "40"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(493, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "50"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(585, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "60"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(690, 11)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "70"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(785, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "80"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(883, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "90"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(968, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 13)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "100"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13, Me.LineShape12, Me.LineShape7, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape6, Me.LineShape5, Me.LineShape4})
        Me.ShapeContainer3.Size = New System.Drawing.Size(995, 207)
        Me.ShapeContainer3.TabIndex = 40
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 54
        Me.LineShape4.X2 = 54
        Me.LineShape4.Y1 = 1
        Me.LineShape4.Y2 = 33
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 151
        Me.LineShape5.X2 = 151
        Me.LineShape5.Y1 = 1
        Me.LineShape5.Y2 = 33
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 243
        Me.LineShape6.X2 = 243
        Me.LineShape6.Y1 = 0
        Me.LineShape6.Y2 = 32
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 347
        Me.LineShape8.X2 = 347
        Me.LineShape8.Y1 = -1
        Me.LineShape8.Y2 = 31
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 447
        Me.LineShape9.X2 = 447
        Me.LineShape9.Y1 = -2
        Me.LineShape9.Y2 = 30
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 542
        Me.LineShape10.X2 = 542
        Me.LineShape10.Y1 = 0
        Me.LineShape10.Y2 = 32
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 641
        Me.LineShape11.X2 = 641
        Me.LineShape11.Y1 = -3
        Me.LineShape11.Y2 = 29
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 938
        Me.LineShape7.X2 = 938
        Me.LineShape7.Y1 = -2
        Me.LineShape7.Y2 = 30
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 841
        Me.LineShape12.X2 = 841
        Me.LineShape12.Y1 = -1
        Me.LineShape12.Y2 = 31
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 738
        Me.LineShape13.X2 = 738
        Me.LineShape13.Y1 = -2
        Me.LineShape13.Y2 = 30
        '
        'Form_PokazZlecen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_PokazZlecen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JK_Pokaz_Zlecen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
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
    Friend WithEvents Label14 As System.Windows.Forms.Label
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
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSB_Autor As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_Konfiguracja As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel111 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label_Razem1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label_OpisZlecenia As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Razem11 As System.Windows.Forms.Label
    Friend WithEvents Label_Razem111 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_Razem1111 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
