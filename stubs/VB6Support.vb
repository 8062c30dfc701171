' Stand-in for the Support members of Microsoft.VisualBasic.Compatibility.VB6 (the VB6
' compatibility library), which is not to be had here. Only the members the program calls.
Option Strict Off

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>
        ''' Fixed at 15 in this stub, which is the ratio on a 96 DPI screen; the VB6 compatibility
        ''' library derives twips per pixel from the screen's actual resolution, so conversions
        ''' differ on other DPI settings.
        ''' </summary>
        Private Const TwipsPerPixel As Double = 15

        ''' <summary>A list item that carries the item data of a VB6 list.</summary>
        Private Class ListItem
            Public Text As String
            Public Data As Integer
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Function PixelsToTwipsX(ByVal x As Double) As Double
            Return x * TwipsPerPixel
        End Function

        Public Function PixelsToTwipsY(ByVal y As Double) As Double
            Return y * TwipsPerPixel
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x / TwipsPerPixel
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y / TwipsPerPixel
        End Function

        Public Function GetItemString(ByVal box As Object, ByVal index As Integer) As String
            Return box.Items(index).ToString()
        End Function

        Public Sub SetItemString(ByVal box As Object, ByVal index As Integer, ByVal text As String)
            Dim item As ListItem = TryCast(box.Items(index), ListItem)
            If item Is Nothing Then
                box.Items(index) = text
            Else
                box.Items(index) = New ListItem With {.Text = text, .Data = item.Data}
            End If
        End Sub

        Public Function GetItemData(ByVal box As Object, ByVal index As Integer) As Integer
            Dim item As ListItem = TryCast(box.Items(index), ListItem)
            Return If(item Is Nothing, 0, item.Data)
        End Function

        Public Sub SetItemData(ByVal box As Object, ByVal index As Integer, ByVal data As Integer)
            box.Items(index) = New ListItem With {.Text = box.Items(index).ToString(), .Data = data}
        End Sub

        Public Function CBoolToCheck(ByVal value As Boolean) As CheckState
            Return If(value, CheckState.Checked, CheckState.Unchecked)
        End Function

        Public Function TabLayout(ByVal ParamArray args() As Object) As String
            Return String.Join(vbTab, args)
        End Function
    End Module

    ''' <summary>A string that always holds exactly its length in characters.</summary>
    Public Class FixedLengthString
        Private ReadOnly length As Integer
        Private text As String

        Public Sub New(ByVal length As Integer)
            Me.length = length
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return text
            End Get
            Set(ByVal v As String)
                text = Left(v & Space(length), length)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return text
        End Function
    End Class

End Namespace
