''' <summary>
''' The forms give their controls a new picture from Image.FromFile on every load, hover and click,
''' and a control that is handed another picture lets go of the old one without disposing it.
''' </summary>
Module Image_Release

    ''' <summary>
    ''' Disposes the picture a control of the form showed once it shows another, and the pictures
    ''' still shown when the form is disposed. Each form calls this first in its Load handler.
    ''' </summary>
    Public Sub DisposeReplacedImages(ByVal form As Form)
        Dim shown As New Dictionary(Of Control, Image)
        For Each box As Control In form.Controls
            shown(box) = box.BackgroundImage
            AddHandler box.BackgroundImageChanged, Sub(sender As Object, e As EventArgs)
                                                       If shown(box) IsNot Nothing Then shown(box).Dispose()
                                                       shown(box) = box.BackgroundImage
                                                   End Sub
        Next
        AddHandler form.Disposed, Sub(sender As Object, e As EventArgs)
                                      For Each picture In shown.Values
                                          If picture IsNot Nothing Then picture.Dispose()
                                      Next
                                  End Sub
    End Sub

End Module
