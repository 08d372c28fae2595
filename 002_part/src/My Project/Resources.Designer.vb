Namespace My.Resources

    '''<summary>
    '''  强类型资源类，用于查找本地化的字符串等。
    '''</summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        '''<summary>
        '''  返回此类使用的缓存 ResourceManager 实例。
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("语数英理化生小知识.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  查找 System.Drawing.Bitmap 类型的本地化资源。
        '''</summary>
        Friend ReadOnly Property 绿色背景() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("绿色背景"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
