'------------------------------------------------------------------------------
' My.Resources: the sounds of src/Resources, read from My Project/Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("形状記憶脳筋.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property complete() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("complete")
            End Get
        End Property

        Friend ReadOnly Property correct() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("correct")
            End Get
        End Property

        Friend ReadOnly Property _ERROR() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ERROR")
            End Get
        End Property
    End Module
End Namespace
