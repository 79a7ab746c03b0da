<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl2
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label_Wykonawca = New System.Windows.Forms.Label()
        Me.Label_Zadane = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label_Przepr = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Wynik = New System.Windows.Forms.Label()
        Me.Label_Strata = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.SuspendLayout()
        '
        'Label_Wykonawca
        '
        Me.Label_Wykonawca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Wykonawca.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Wykonawca.Location = New System.Drawing.Point(0, 0)
        Me.Label_Wykonawca.Name = "Label_Wykonawca"
        Me.Label_Wykonawca.Size = New System.Drawing.Size(344, 27)
        Me.Label_Wykonawca.TabIndex = 23
        Me.Label_Wykonawca.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Wykonawca.UseWaitCursor = True
        '
        'Label_Zadane
        '
        Me.Label_Zadane.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Zadane.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Zadane.Location = New System.Drawing.Point(350, 0)
        Me.Label_Zadane.Name = "Label_Zadane"
        Me.Label_Zadane.Size = New System.Drawing.Size(211, 27)
        Me.Label_Zadane.TabIndex = 22
        Me.Label_Zadane.Text = "0"
        Me.Label_Zadane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Zadane.UseWaitCursor = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(563, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 23)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "-"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseWaitCursor = True
        '
        'Label_Przepr
        '
        Me.Label_Przepr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Przepr.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Przepr.Location = New System.Drawing.Point(582, 0)
        Me.Label_Przepr.Name = "Label_Przepr"
        Me.Label_Przepr.Size = New System.Drawing.Size(109, 27)
        Me.Label_Przepr.TabIndex = 18
        Me.Label_Przepr.Text = "0"
        Me.Label_Przepr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Przepr.UseWaitCursor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(690, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 23)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "="
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.UseWaitCursor = True
        '
        'Label_Wynik
        '
        Me.Label_Wynik.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Wynik.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Wynik.Location = New System.Drawing.Point(711, 0)
        Me.Label_Wynik.Name = "Label_Wynik"
        Me.Label_Wynik.Size = New System.Drawing.Size(103, 27)
        Me.Label_Wynik.TabIndex = 25
        Me.Label_Wynik.Text = "0"
        Me.Label_Wynik.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Wynik.UseWaitCursor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(818, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 27)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "zł"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.UseWaitCursor = True
        '
        'Label_Strata
        '
        Me.Label_Strata.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_Strata.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label_Strata.ForeColor = System.Drawing.Color.Red
        Me.Label_Strata.Location = New System.Drawing.Point(852, 0)
        Me.Label_Strata.Name = "Label_Strata"
        Me.Label_Strata.Size = New System.Drawing.Size(92, 27)
        Me.Label_Strata.TabIndex = 26
        Me.Label_Strata.Text = "(strata)"
        Me.Label_Strata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Strata.UseWaitCursor = True
        Me.Label_Strata.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(952, 33)
        Me.ShapeContainer1.TabIndex = 27
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 7
        Me.LineShape1.X2 = 942
        Me.LineShape1.Y1 = 31
        Me.LineShape1.Y2 = 31
        '
        'UserControl2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.Label_Strata)
        Me.Controls.Add(Me.Label_Wynik)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Wykonawca)
        Me.Controls.Add(Me.Label_Zadane)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label_Przepr)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "UserControl2"
        Me.Size = New System.Drawing.Size(952, 33)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Public WithEvents Label_Wykonawca As System.Windows.Forms.Label
    Public WithEvents Label_Zadane As System.Windows.Forms.Label
    Public WithEvents Label_Przepr As System.Windows.Forms.Label
    Public WithEvents Label_Wynik As System.Windows.Forms.Label
    Public WithEvents Label_Strata As System.Windows.Forms.Label

End Class
