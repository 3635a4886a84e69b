Public Class Sandbox_Form

    ''' <summary>
    ''' Placeholder instance, replaced by the constructor's argument before the form is shown.
    ''' </summary>
    Dim Global_Storage As New Global_Storage

    ''' <summary>
    ''' Creates a new window where you can play around in sandbox mode
    ''' </summary>
    ''' <param name="argGlobal_Storage"></param>
    ''' <remarks></remarks>
    Public Sub New(ByRef argGlobal_Storage As Global_Storage)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Global_Storage = argGlobal_Storage

        ' Constructing the form is enough to display it, so callers never call Show themselves.
        Me.Show()

    End Sub

    Private Sub Sandbox_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
