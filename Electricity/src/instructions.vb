Partial Public Class instructions

    ''' <summary>
    ''' InitializeComponent must run first so Label1 exists before later setup.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

End Class
