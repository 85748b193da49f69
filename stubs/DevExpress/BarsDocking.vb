' Stand-in for the DevExpress XtraBars docking and navigation controls used by SyteLio (see README).
Imports System.ComponentModel

Namespace DevExpress.XtraBars.Docking

    Public Enum DockingStyle
        Float = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Fill = 5
    End Enum

    Public Enum DockVisibility
        Visible = 0
        Hidden = 1
        AutoHide = 2
    End Enum

    ''' <summary>Keeps the form's dock panels; hidden panels stay out of sight.</summary>
    Partial Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Form As ContainerControl
        Public ReadOnly Property HiddenPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each p In HiddenPanels
                p.Visibility = DockVisibility.Hidden
            Next
        End Sub
    End Class

    Partial Public Class DockPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of DockPanel)
        Public Sub AddRange(panels As DockPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
    End Class

    ''' <summary>A panel docked to a side of the form.</summary>
    Partial Public Class DockPanel
        Inherits Panel
        Private _dock As DockingStyle = DockingStyle.Left
        Private _visibility As DockVisibility = DockVisibility.Visible
        Public Property ID As Guid
        Public Property OriginalSize As Size
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Shadows Property Dock As DockingStyle
            Get
                Return _dock
            End Get
            Set(value As DockingStyle)
                _dock = value
                Select Case value
                    Case DockingStyle.Top : MyBase.Dock = DockStyle.Top
                    Case DockingStyle.Bottom : MyBase.Dock = DockStyle.Bottom
                    Case DockingStyle.Left : MyBase.Dock = DockStyle.Left
                    Case DockingStyle.Right : MyBase.Dock = DockStyle.Right
                    Case DockingStyle.Fill : MyBase.Dock = DockStyle.Fill
                    ' In this stub, DockingStyle.Float only undocks the panel where it stands
                    ' (DockStyle.None). In DevExpress, a floating panel moves into its own window.
                    Case Else : MyBase.Dock = DockStyle.None
                End Select
            End Set
        End Property
        Public Property Visibility As DockVisibility
            Get
                Return _visibility
            End Get
            Set(value As DockVisibility)
                _visibility = value
                ' Only Hidden hides the panel here, and AutoHide leaves it fully visible. In
                ' DevExpress, an auto-hidden panel collapses to a tab on the form edge.
                Visible = value <> DockVisibility.Hidden
            End Set
        End Property
    End Class

    Partial Public Class ControlContainer
        Inherits Panel
    End Class

End Namespace

Namespace DevExpress.XtraBars.Docking2010

    Public Enum ButtonStyle
        PushButton = 0
        CheckButton = 1
        DefaultButton = 2
    End Enum

End Namespace

Namespace DevExpress.XtraBars.Navigation

    ''' <summary>An accordion of elements, each of which may hold child elements.</summary>
    Partial Public Class AccordionControl
        Inherits FlowLayoutPanel
        Public ReadOnly Property Elements As New AccordionControlElementCollection
    End Class

    Partial Public Class AccordionControlElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of AccordionControlElement)
        Public Sub AddRange(els As AccordionControlElement())
            For Each e In els
                Add(e)
            Next
        End Sub
    End Class

    Partial Public Class AccordionControlElement
        Inherits Component
        Public ReadOnly Property Elements As New AccordionControlElementCollection
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
    End Class

End Namespace
