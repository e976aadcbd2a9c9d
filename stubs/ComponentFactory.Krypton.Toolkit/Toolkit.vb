' Stand-in for the ComponentFactory.Krypton.Toolkit controls, which no package registry here serves.
' It holds only the members that SolraRix uses, each built on the System.Windows.Forms control that does the work.

Public Enum LabelStyle
    NormalControl
    TitleControl
End Enum

Public Enum PaletteBackStyle
    PanelClient
End Enum

Public Class KryptonForm
    Inherits Form
End Class

Public Class ImageStates
    Public Property ImageCheckedNormal As Image
    Public Property ImageCheckedPressed As Image
    Public Property ImageCheckedTracking As Image
End Class

' Text and Image are those of the control that owns the values.
Public Class ContentValues
    Private ReadOnly _owner As Object

    Public Sub New(owner As Object)
        _owner = owner
    End Sub

    Public Property Text As String
        Get
            Return _owner.Text
        End Get
        Set(value As String)
            _owner.Text = value
        End Set
    End Property

    Public Property Image As Image
        Get
            Return _owner.Image
        End Get
        Set(value As Image)
            _owner.Image = value
        End Set
    End Property

    ''' <summary>
    ''' ExtraText is only stored here and never drawn, unlike Krypton, which shows it beside the
    ''' main text.
    ''' </summary>
    Public Property ExtraText As String
    Public ReadOnly Property ImageStates As New ImageStates
End Class

Public Class KryptonButton
    Inherits Button

    Public Sub New()
        TextImageRelation = TextImageRelation.ImageBeforeText
        Values = New ContentValues(Me)
    End Sub

    Public ReadOnly Property Values As ContentValues
End Class

Public Class KryptonLabel
    Inherits Label

    Private _labelStyle As LabelStyle

    Public Sub New()
        AutoSize = True
        Values = New ContentValues(Me)
    End Sub

    Public ReadOnly Property Values As ContentValues

    Public Property LabelStyle As LabelStyle
        Get
            Return _labelStyle
        End Get
        Set(value As LabelStyle)
            _labelStyle = value
            If value = LabelStyle.TitleControl Then Font = New Font(Font.FontFamily, 12.0F, FontStyle.Bold) Else ResetFont()
        End Set
    End Property
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel

    Public Sub New()
        AutoSize = True
        Values = New ContentValues(Me)
    End Sub

    Public ReadOnly Property Values As ContentValues
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements System.ComponentModel.ISupportInitialize

    ''' <summary>
    ''' PanelBackStyle is only stored and leaves the background unchanged, unlike Krypton, where it
    ''' picks the palette background.
    ''' </summary>
    Public Property PanelBackStyle As PaletteBackStyle

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        SuspendLayout()
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        ResumeLayout()
    End Sub
End Class
