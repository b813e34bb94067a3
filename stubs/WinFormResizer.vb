' Stand-in for FengariSystem's WinFormResizer component (another maker's, served by no registry):
' the members that the designers call. It keeps the Target form's controls proportional to the
' form's size as the form is resized, and leaves alone the font of a control whose
' ExtendedFontProperties say FontScaled = False.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.FengariSystem.Windows.Forms

    Public Enum ResizeStyles
        ProportionalToFormSize
    End Enum

    Public Class ExtendedFontProperties
        Public Property FontScaled As Boolean = True
    End Class

    Public Class ExtendedLayoutProperties
        Public Property ResizeStyle As ResizeStyles = ResizeStyles.ProportionalToFormSize
    End Class

    Public Class WinFormResizer
        Inherits Component
        Implements ISupportInitialize

        Private WithEvents TargetControl As Control
        Private ReferenceSize As Size
        Private ReadOnly Bounds As New Dictionary(Of Control, Rectangle)
        Private ReadOnly Fonts As New Dictionary(Of Control, Font)
        Private ReadOnly FixedFonts As New HashSet(Of Control)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property ReferenceDpi As Integer
        Public Property ReferenceHeight As Integer
        Public Property ReferenceWidth As Integer
        Public Property SaveTargetBounds As Boolean

        Public Property Target As Control
            Get
                Return TargetControl
            End Get
            Set(ByVal value As Control)
                TargetControl = value
            End Set
        End Property

        Public Sub SetExtendedFont(ByVal control As Control, ByVal properties As ExtendedFontProperties)
            If properties.FontScaled Then FixedFonts.Remove(control) Else FixedFonts.Add(control)
        End Sub

        Public Sub SetExtendedLayout(ByVal control As Control, ByVal properties As ExtendedLayoutProperties)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The designed layout is the one that InitializeComponent leaves; every later size of the
        ' form is applied to it in proportion.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If TargetControl Is Nothing Then Return
            ReferenceSize = TargetControl.ClientSize
            Remember(TargetControl)
        End Sub

        Private Sub TargetControl_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles TargetControl.Resize
            If ReferenceSize.Width = 0 OrElse ReferenceSize.Height = 0 Then Return
            Dim scaleX As Single = TargetControl.ClientSize.Width / ReferenceSize.Width
            Dim scaleY As Single = TargetControl.ClientSize.Height / ReferenceSize.Height
            For Each pair In Bounds
                Dim control As Control = pair.Key
                Dim designed As Rectangle = pair.Value
                If control.Dock = DockStyle.None Then
                    control.SetBounds(CInt(designed.X * scaleX), CInt(designed.Y * scaleY), CInt(designed.Width * scaleX), CInt(designed.Height * scaleY))
                End If
                If Not FixedFonts.Contains(control) AndAlso Fonts.ContainsKey(control) Then
                    Dim size As Single = Fonts(control).Size * Math.Min(scaleX, scaleY)
                    If size > 1 AndAlso Math.Abs(control.Font.Size - size) > 0.1 Then control.Font = New Font(Fonts(control).FontFamily, size, Fonts(control).Style)
                End If
            Next
        End Sub

        Private Sub Remember(ByVal parent As Control)
            For Each control As Control In parent.Controls
                Bounds(control) = control.Bounds
                Fonts(control) = control.Font
                Remember(control)
            Next
        End Sub

    End Class

End Namespace
