' Stand-in for the DotNetBar library (a commercial control suite that no registry serves).
' Plain WinForms controls that carry only the members the program's designers set; the style
' properties are kept and have no effect on drawing.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        BlueWithBackground
        OrangeWithBackground
    End Enum

    Public Enum eColorSchemePart
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eHotTrackingStyle
        None
    End Enum

    Public Enum eStyle
        Office2010Silver
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eTitleImagePosition
        Center
    End Enum

    ''' <summary>The style values that the designers set on panels, labels and text boxes.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property HotTrackingStyle As eHotTrackingStyle
    End Class

    Public Class StyleManager
        Inherits Component
        ''' <summary>
        ''' This stub only adds itself to the container and stores ManagerStyle, unlike DotNetBar's
        ''' StyleManager, which applies that style to the program's forms and controls.
        ''' </summary>
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ManagerStyle As eStyle
    End Class

    ''' <summary>Shows the caption and text given for a control as that control's tooltip.</summary>
    Public Class BalloonTip
        Inherits Component
        Private ReadOnly tip As New ToolTip
        Private ReadOnly captions As New Dictionary(Of Control, String)
        Private ReadOnly texts As New Dictionary(Of Control, String)
        Public Property DefaultBalloonWidth As Integer
        Public Property ShowCloseButton As Boolean

        Public Property InitialDelay As Integer
            Get
                Return tip.InitialDelay
            End Get
            Set(value As Integer)
                tip.InitialDelay = value
            End Set
        End Property

        Public Sub SetBalloonCaption(control As Control, caption As String)
            captions(control) = caption
            Show(control)
        End Sub

        Public Sub SetBalloonText(control As Control, text As String)
            texts(control) = text
            Show(control)
        End Sub

        ''' <summary>
        ''' The caption and text become one ordinary ToolTip, the caption on the first line and the
        ''' text on the next, with either left out when empty. DotNetBar instead pops up a balloon
        ''' window, and in this stub DefaultBalloonWidth and ShowCloseButton are only stored.
        ''' </summary>
        Private Sub Show(control As Control)
            Dim caption As String = Nothing, text As String = Nothing
            captions.TryGetValue(control, caption)
            texts.TryGetValue(control, text)
            tip.SetToolTip(control, String.Join(Environment.NewLine, {caption, text}.Where(Function(s) Not String.IsNullOrEmpty(s))))
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>
    ''' A GroupBox whose Text is its title. Its children stand in an inner panel below the title, so
    ''' that their Locations count from the top of the content, as the designers place them.
    ''' </summary>
    Public Class GroupPanel
        Inherits GroupBox
        Private ReadOnly contenuto As Panel

        Public Sub New()
            contenuto = New Panel With {.Bounds = DisplayRectangle}
            Controls.Add(contenuto)
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If contenuto IsNot Nothing Then contenuto.Bounds = DisplayRectangle
        End Sub

        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New Contenuti(Me)
        End Function

        Private Class Contenuti
            Inherits Control.ControlCollection
            Private ReadOnly gruppo As GroupPanel

            Public Sub New(gruppo As GroupPanel)
                MyBase.New(gruppo)
                Me.gruppo = gruppo
            End Sub

            Public Overrides Sub Add(value As Control)
                If gruppo.contenuto Is Nothing OrElse value Is gruppo.contenuto Then
                    MyBase.Add(value)
                Else
                    gruppo.contenuto.Controls.Add(value)
                End If
            End Sub
        End Class

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DrawTitleBox As Boolean
        Public Property TitleImagePosition As eTitleImagePosition
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    ''' <summary>The settings of a text box's extra buttons; the stand-in draws no buttons.</summary>
    Public Class InputButtonSettings
        Public Property DisplayPosition As Integer
        Public Property Image As Image
        Public Property Text As String
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
    End Class

End Namespace
