#Region "Imports directives"
Imports System.Drawing
Imports System.Windows.Forms
#End Region

Namespace Helper
''' <summary>
''' Makes a control draggable with the mouse by attaching handlers to it; the class holds no state,
''' and each Init call keeps its own drag flags.
''' </summary>
Class ControlMover

#Region "Public methods"
    Public Shared Sub Init(control As Control)
        Init(control, ControlMover.Direction.Any)
    End Sub

    Public Shared Sub Init(control As Control, direction As Direction)
        Init(control, control, direction)
    End Sub

    ''' <summary>
    ''' The two locals below are captured by all three lambdas, so every call gets independent drag
    ''' state. Calling Init again on the same control attaches another set of handlers.
    ''' </summary>
    Public Shared Sub Init(control As Control, container As Control, moveDirection As Direction)
        Dim Selected As Boolean = False
        Dim Start As Point = Point.Empty

        AddHandler control.MouseDown, Sub(sender As Object, e As MouseEventArgs)
                                          Selected = True
                                          ' Capturing the mouse keeps MouseMove and MouseUp
                                          ' arriving while the pointer is outside the control.
                                          control.Capture = True
                                          Start = e.Location
                                      End Sub
        AddHandler control.MouseUp, Sub(sender As Object, e As MouseEventArgs)
                                        Selected = False
                                        control.Capture = False
                                    End Sub
        AddHandler control.MouseMove, Sub(sender As Object, e As MouseEventArgs)
                                          If Selected Then
                                              If moveDirection <> Direction.Vertical Then
                                                  ' e.X is relative to the control, so e.X - Start.X
                                                  ' is the drag offset. For example, Start.X 10, e.X
                                                  ' 15 and Left 100 give 105. Max stops the move at
                                                  ' the parent's left edge.
                                                  container.Left = System.Math.Max(0, e.X + container.Left - Start.X)
                                              End If

                                              If moveDirection <> Direction.Horizontal Then
                                                  container.Top = System.Math.Max(0, e.Y + container.Top - Start.Y)
                                              End If
                                          End If
                                      End Sub
    End Sub
#End Region

#Region "Public Enums"
    ''' <summary>
    ''' Any moves on both axes, Horizontal keeps Top fixed, and Vertical keeps Left fixed.
    ''' </summary>
    Public Enum Direction
        Any = 0
        Horizontal = 1
        Vertical = 2
    End Enum

#End Region

End Class
End Namespace
