' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library is not to be
' had here): the control arrays ButtonArray, LabelArray and TextBoxArray and the twips conversions,
' with only the members the program calls.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Controls of one kind reached by index, as a VB6 control array.</summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal ctl As T, ByVal index As Short)
            controls(index) = ctl
            Added(ctl)
        End Sub

        Public Function GetIndex(ByVal ctl As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In controls
                If pair.Value Is ctl Then Return pair.Key
            Next
            Throw New ArgumentException(ctl.Name & " is not in this control array")
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return controls(index)
            End Get
        End Property

        Protected Overridable Sub Added(ByVal ctl As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Raises one Click for all of its buttons; the sender is the button clicked.</summary>
    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Added(ByVal ctl As Button)
            AddHandler ctl.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>Twips (1440 an inch) to and from pixels at the screen's resolution.</summary>
    Public Module Support

        Private Function Dpi() As SizeF
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(g.DpiX, g.DpiY)
            End Using
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x * Dpi().Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y * Dpi().Height / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * 1440 / Dpi().Width
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * 1440 / Dpi().Height
        End Function

    End Module

End Namespace
