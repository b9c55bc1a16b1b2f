Public Class PdfCGuiPanel

    '*** Declarations for properties and variables ***
    '*** to update them.                            ***
    Friend mXOffset As Integer 'horizontal offset in pixels
    Public Property xOffset() As Integer
        Get
            Return mXOffset
        End Get
        Set(ByVal Value As Integer)
            mXOffset = Value
        End Set
    End Property

    Friend mMinWidth As Integer 'minimum form width
    Public Property minWidth() As Integer
        Get
            Return mMinWidth
        End Get
        Set(ByVal Value As Integer)
            mMinWidth = Value
        End Set
    End Property

    Friend mMinHeight As Integer 'minimum form height
    Public Property minHeight() As Integer
        Get
            Return mMinHeight
        End Get
        Set(ByVal Value As Integer)
            mMinHeight = Value
        End Set
    End Property

    Friend mIsInitialized As Boolean
    Public Property IsInitialized() As Boolean
        Get
            Return mIsInitialized
        End Get
        Set(ByVal Value As Boolean)
            mIsInitialized = Value
        End Set
    End Property

    Friend mLeftPanelShowing As Boolean
    Public Property LeftPanelShowing() As Boolean
        Get
            Return mLeftPanelShowing
        End Get
        Set(ByVal Value As Boolean)
            mLeftPanelShowing = Value
        End Set
    End Property

    '=================================================================================
    '
    '            General Form Methods
    '
    '-------------------------------
    'This procedure is our method to override in code for the form.
    Public Overridable Sub Initialize()

    End Sub
    Public Overridable Sub ApplyOptions()

    End Sub
    Public Overridable Function CheckForm() As Boolean
        ' Returns True by default, so screens with no checks pass.
        CheckForm = True
    End Function

    Public Sub New()
        MyBase.New()


        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overridable Sub picOuter_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOuter.Resize
        'Adjust the picHeading and picInner panels as the picOuter panel changes size

        'Trap for when no parent is there--can happen on UserControl
        If Not Me.Parent Is Nothing Then

            'Adjust the top label and labels
            Me.picHeading.Left = 1
            Me.picHeading.Width = Me.picOuter.ClientRectangle.Width
            Me.picHeading.Top = 1

            'Depending on the current screen resolution, the lines may go off screen
            If Me.picHeading.ClientRectangle.Width > Me.lnDark.Location.X + 8 Then
                ' Leaves an 8 pixel right margin. Both lines use lnDark's X, so they end at the
                ' same edge. With a heading width of 400 and X of 20, both widths become 372.
                Me.lnDark.Width = Me.picHeading.ClientRectangle.Width - 8 - Me.lnDark.Location.X
                Me.lnLight.Width = Me.picHeading.ClientRectangle.Width - 8 - Me.lnDark.Location.X
            End If

            'Adjust horizontal position of the main panel
            If Me.picOuter.Width > Me.picInner.Width Then
                ' The VB "/" gives a Double that is rounded on assignment to Integer. xOffset is
                ' taken off the free width before halving. With outer 500, inner 300 and xOffset
                ' 0, Left becomes 100.
                Me.picInner.Left = (Me.picOuter.ClientRectangle.Width - Me.picInner.Width - Me.xOffset) / 2
            End If

            'Adjust vertical position of the main panel
            If Me.picOuter.ClientRectangle.Height > Me.picInner.Height + Me.picHeading.Height Then
                ' Centers picInner in the space below picHeading. With outer height 400, heading
                ' 60 and inner 200, Top becomes 60 + 70 = 130. If there is no spare room, Top is
                ' left as it was.
                Me.picInner.Top = Me.picHeading.Height + (Me.picOuter.ClientRectangle.Height - Me.picInner.Height - Me.picHeading.Height) / 2
            End If

        End If

    End Sub

    Protected Overridable Sub Form_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'Realign the picOuter panel

        'Trap for when no parent is there--can happen on UserControl
        If Not Me.Parent Is Nothing Then

            ' A Tag of "NOREDRAW" stops picOuter from following the form's size. An empty Tag
            ' never matches.
            If Me.Tag = "NOREDRAW" Then
                'Do nothing
            Else
                With Me.picOuter
                    ' picOuter keeps the full client width even when shifted right by mXOffset.
                    ' The size change raises picOuter.Resize, which then re-lays out the inner
                    ' panels.
                    .SetBounds(mXOffset, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height)
                End With
            End If
        End If
    End Sub


End Class
