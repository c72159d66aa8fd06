' Stand-in for the Krypton Toolkit's KryptonLabel and KryptonButton: a plain Label and Button that
' take the members the program's designers set (Values, LabelStyle, PaletteMode, DirtyPaletteCounter).

Public Enum PaletteMode
    [Global]
    ProfessionalSystem
    ProfessionalOffice2003
    Office2007Blue
End Enum

Public Enum LabelStyle
    NormalControl
    BoldControl
    NormalPanel
    BoldPanel
End Enum

''' <summary>Text, extra text and image of a label or button; Text and Image show on the owner.</summary>
Public Class ContentValues
    Private ReadOnly Owner As Control
    Private PropImageStates As New ImageStates

    Friend Sub New(ByVal Owner As Control)
        Me.Owner = Owner
    End Sub

    Public Property Text() As String
        Get
            Return Owner.Text
        End Get
        Set(ByVal value As String)
            Owner.Text = value
        End Set
    End Property

    ''' <summary>
    ''' ExtraText is only stored in this stub and never drawn, unlike Krypton, which shows it beside
    ''' the main text.
    ''' </summary>
    Public Property ExtraText() As String

    Public Property Image() As Image
        Get
            If TypeOf Owner Is ButtonBase Then Return CType(Owner, ButtonBase).Image
            If TypeOf Owner Is Label Then Return CType(Owner, Label).Image
            Return Nothing
        End Get
        Set(ByVal value As Image)
            If TypeOf Owner Is ButtonBase Then CType(Owner, ButtonBase).Image = value
            If TypeOf Owner Is Label Then CType(Owner, Label).Image = value
        End Set
    End Property

    Public ReadOnly Property ImageStates() As ImageStates
        Get
            Return PropImageStates
        End Get
    End Property
End Class

Public Class ImageStates
    Public Property ImageCheckedNormal() As Image
    Public Property ImageCheckedPressed() As Image
    Public Property ImageCheckedTracking() As Image
End Class

Public Class KryptonLabel
    Inherits Label
    Implements System.ComponentModel.ISupportInitialize

    Private ReadOnly PropValues As ContentValues
    Private PropLabelStyle As LabelStyle

    Public Sub New()
        PropValues = New ContentValues(Me)
        AutoSize = True
    End Sub

    Public ReadOnly Property Values() As ContentValues
        Get
            Return PropValues
        End Get
    End Property

    Public Property LabelStyle() As LabelStyle
        Get
            Return PropLabelStyle
        End Get
        Set(ByVal value As LabelStyle)
            PropLabelStyle = value
            ' Only the Bold styles change the font here, and picking a normal style afterwards
            ' leaves it bold; Krypton restyles from its palette instead.
            If value = LabelStyle.BoldControl OrElse value = LabelStyle.BoldPanel Then Font = New Font(Font, FontStyle.Bold)
        End Set
    End Property

    ''' <summary>
    ''' PaletteMode is only stored here and changes no drawing, unlike Krypton.
    ''' </summary>
    Public Property PaletteMode() As PaletteMode
    Public Property DirtyPaletteCounter() As Integer

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Implements System.ComponentModel.ISupportInitialize

    Private ReadOnly PropValues As ContentValues

    Public Sub New()
        PropValues = New ContentValues(Me)
        TextImageRelation = TextImageRelation.ImageBeforeText
    End Sub

    Public ReadOnly Property Values() As ContentValues
        Get
            Return PropValues
        End Get
    End Property

    Public Property PaletteMode() As PaletteMode
    Public Property DirtyPaletteCounter() As Integer

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
