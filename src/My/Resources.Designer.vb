Namespace My.Resources

    'Strongly typed access to the resources in My/Resources.resx.
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("WindowsApplication19.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property click_one() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return resourceMan.GetStream("click_one")
            End Get
        End Property
    End Module
End Namespace
