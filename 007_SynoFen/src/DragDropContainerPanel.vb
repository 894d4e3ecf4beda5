Imports System.Drawing.Imaging
Imports BelroZo

''' <summary>
''' A panel holding drag-drop elements (DragDropBaseChildControl). IsDesignMode switches its
''' elements between editing and plain display; the element last pressed is CurrentControl.
''' </summary>
Public Class DragDropContainerPanel
    Inherits Panel
    Implements IDragDropPanelContainer

    Public Event EditControl(ChildControl As IDragDropChildControl) Implements IDragDropPanelContainer.EditControl

    Private _IsDesignMode As Boolean

    Public Property CurrentControl As IDragDropChildControl Implements IDragDropPanelContainer.CurrentControl

    Public Property IsDesignMode As Boolean Implements IDragDropPanelContainer.IsDesignMode
        Get
            Return _IsDesignMode
        End Get
        Set(value As Boolean)
            _IsDesignMode = value
            For Each Child As IDragDropChildControl In Me.Controls.OfType(Of IDragDropChildControl)()
                Child.InDesignMode = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Makes the element current and asks the host (EditControl) to edit its settings.
    ''' </summary>
    Public Sub SettingsClicked(ChildControl As IDragDropChildControl) Implements IDragDropPanelContainer.SettingsClicked
        CurrentControl = ChildControl
        RaiseEvent EditControl(ChildControl)
    End Sub

    Public Sub AddControl(ChildControl As IDragDropChildControl) Implements IDragDropPanelContainer.AddControl
        AddControl(ChildControl, CType(ChildControl, Control).Size)
    End Sub

    ''' <summary>
    ''' ChildControl must be a Control. It is placed on top of the other elements and becomes
    ''' current.
    ''' </summary>
    Public Sub AddControl(ChildControl As IDragDropChildControl, ChildControlSize As Size) Implements IDragDropPanelContainer.AddControl
        Dim NewControl As Control = CType(ChildControl, Control)
        NewControl.Size = ChildControlSize
        ChildControl.ParentContainer = Me
        ChildControl.InDesignMode = Me.IsDesignMode
        Me.Controls.Add(NewControl)
        NewControl.BringToFront()
        CurrentControl = ChildControl
    End Sub

    ''' <summary>
    ''' Returns a copy of imgPic drawn at imgOpac opacity (0 transparent, 1 as it is).
    ''' </summary>
    Public Function SetImageOpacity(imgPic As Image, imgOpac As Single) As Image Implements IDragDropPanelContainer.SetImageOpacity
        Dim Faded As New Bitmap(imgPic.Width, imgPic.Height)

        Using g As Graphics = Graphics.FromImage(Faded), Attributes As New ImageAttributes
            Attributes.SetColorMatrix(New ColorMatrix With {.Matrix33 = imgOpac}, ColorMatrixFlag.Default, ColorAdjustType.Bitmap)
            g.DrawImage(imgPic, New Rectangle(0, 0, Faded.Width, Faded.Height), 0, 0, imgPic.Width, imgPic.Height, GraphicsUnit.Pixel, Attributes)
        End Using

        Return Faded
    End Function

End Class
