' Stand-in for the order system's cls画面 library: the helper that sizes the preview window for
' the screen. Pint画面解像度 is the screen's width in pixels, read as a 4:3 screen.

Namespace cls画面

    Public Class mcls画面
        ''' <summary>The preview form's designed size.</summary>
        Private Const FormWidth As Integer = 1024
        Private Const FormHeight As Integer = 768

        Public Property Pint画面解像度 As Integer
        ''' <summary>0: centred on the screen; 1: placed at the screen's top-left.</summary>
        Public Property PintStartPosition As Integer
        Public Property PintFrmWidth As Integer
        Public Property PintFrmHeight As Integer
        Public Property PintVewWidth As Integer
        Public Property PintVewHeight As Integer

        ''' <summary>
        ''' Keeps the designed size, centred, where the screen holds it; else the form fills the
        ''' screen from its top-left. The viewer fills the form inside its border.
        ''' </summary>
        Public Sub sub画面Check()
            If Pint画面解像度 >= FormWidth Then
                PintStartPosition = 0
                PintFrmWidth = FormWidth
                PintFrmHeight = FormHeight
            Else
                PintStartPosition = 1
                PintFrmWidth = Pint画面解像度
                PintFrmHeight = Pint画面解像度 * 3 \ 4
            End If
            PintVewWidth = PintFrmWidth - 16
            PintVewHeight = PintFrmHeight - 16
        End Sub
    End Class

End Namespace
