' Replaces Microsoft.VisualBasic.PowerPacks (ShapeContainer, Shape, LineShape), which can't be had
' here: only the members the designer files set. The container paints its line shapes on a
' transparent background, behind the controls beside it.
Public Class ShapeContainer
    Inherits Control

    Private ReadOnly _shapes As New ShapeCollection(Me)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
        BackColor = Color.Transparent
    End Sub

    Public ReadOnly Property Shapes As ShapeCollection
        Get
            Return _shapes
        End Get
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each ksztalt In _shapes
            Dim linia = TryCast(ksztalt, LineShape)
            If linia IsNot Nothing Then
                ' Lines take the container's ForeColor and ignore anchoring, unlike a real
                ' PowerPacks LineShape, which paints in its own BorderColor and follows its
                ' Anchor.
                Using pioro As New Pen(ForeColor, linia.BorderWidth)
                    e.Graphics.DrawLine(pioro, linia.X1, linia.Y1, linia.X2, linia.Y2)
                End Using
            End If
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly _wlasciciel As ShapeContainer

    Friend Sub New(wlasciciel As ShapeContainer)
        _wlasciciel = wlasciciel
    End Sub

    Public Sub AddRange(ksztalty As Shape())
        For Each ksztalt In ksztalty
            Add(ksztalt)
        Next
        _wlasciciel.Invalidate()
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
    Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
    Public Property UseWaitCursor As Boolean
    Public Property BorderWidth As Integer = 1
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
End Class
