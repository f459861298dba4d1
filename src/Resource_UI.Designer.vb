''' <summary>
''' Strongly typed access to the images, the icon and the sound in Resource_UI.resx. Every read asks
''' the resource manager again, so each caller gets its own copy.
''' </summary>
<Global.Microsoft.VisualBasic.HideModuleName()>
Friend Module Resource_UI

    Friend ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("Resource_UI", GetType(Resource_UI).Assembly)

    Friend ReadOnly Property _On() As Bitmap
        Get
            Return ResourceManager.GetObject("_On")
        End Get
    End Property

    Friend ReadOnly Property 닫기() As Bitmap
        Get
            Return ResourceManager.GetObject("닫기")
        End Get
    End Property

    Friend ReadOnly Property 버튼_관리() As Bitmap
        Get
            Return ResourceManager.GetObject("버튼_관리")
        End Get
    End Property

    Friend ReadOnly Property 버튼_모니터링() As Bitmap
        Get
            Return ResourceManager.GetObject("버튼_모니터링")
        End Get
    End Property

    Friend ReadOnly Property 버튼_설정() As Bitmap
        Get
            Return ResourceManager.GetObject("버튼_설정")
        End Get
    End Property

    Friend ReadOnly Property 상태_미확인() As Bitmap
        Get
            Return ResourceManager.GetObject("상태_미확인")
        End Get
    End Property

    Friend ReadOnly Property 상태_선택() As Bitmap
        Get
            Return ResourceManager.GetObject("상태_선택")
        End Get
    End Property

    Friend ReadOnly Property 이전() As Bitmap
        Get
            Return ResourceManager.GetObject("이전")
        End Get
    End Property

    Friend ReadOnly Property 작게() As Bitmap
        Get
            Return ResourceManager.GetObject("작게")
        End Get
    End Property

    Friend ReadOnly Property 크게() As Bitmap
        Get
            Return ResourceManager.GetObject("크게")
        End Get
    End Property

    Friend ReadOnly Property Icon() As Icon
        Get
            Return ResourceManager.GetObject("Icon")
        End Get
    End Property

    Friend ReadOnly Property 효과음_알림() As Global.System.IO.Stream
        Get
            Return ResourceManager.GetStream("효과음_알림")
        End Get
    End Property

End Module
