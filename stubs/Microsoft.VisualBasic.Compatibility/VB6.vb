' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6): only the
' members that EcoPave calls, written from their callers.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>
        ''' A style of "@" characters right-aligns the text in that many columns without cutting it;
        ''' other styles format numbers and numeric text, and leave any other text as it is.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Dim text As String = CStr(Expression)
            If Style <> "" AndAlso Style.Replace("@", "") = "" Then Return text.PadLeft(Style.Length)
            If IsNumeric(Expression) Then Return CDbl(Expression).ToString(Style)
            Return text
        End Function

        Public Function TwipsToPixelsX(ByVal Twips As Double) As Double
            Return Twips * ScreenDpi().Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Twips As Double) As Double
            Return Twips * ScreenDpi().Height / 1440
        End Function

        Public Function PixelsToTwipsX(ByVal Pixels As Double) As Double
            Return Pixels * 1440 / ScreenDpi().Width
        End Function

        Public Function PixelsToTwipsY(ByVal Pixels As Double) As Double
            Return Pixels * 1440 / ScreenDpi().Height
        End Function

        Private Function ScreenDpi() As SizeF
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return New SizeF(g.DpiX, g.DpiY)
            End Using
        End Function
    End Module

    ''' <summary>
    ''' Controls of one kind reached by the index the designer gives each with SetIndex.
    ''' </summary>
    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            controls(Index) = o
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return controls(Index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
