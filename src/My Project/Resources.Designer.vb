Option Strict On
Option Explicit On

' The project's resources: images and sounds under src/Resources, the word base and the name lists.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("JollyHangman.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property background1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bug_report() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bug_report"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clock_select_remain() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clock_select_remain"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cog() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cog"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property female() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("female"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h10p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h10p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h11p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h11p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h3p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h3p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h4p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h4p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h5p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h5p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h6p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h6p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h7p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h7p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h8p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h8p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h9p() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h9p"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property heart() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("heart"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property inbox_download() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("inbox_download"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jollyhangman_logo_190() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jollyhangman_logo_190"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property male() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("male"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pedestal() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pedestal"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property report() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("report"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resultset_next() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resultset_next"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resultset_previous() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resultset_previous"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sound() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sound"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property star1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("star1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick_light_blue() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick_light_blue"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tick_shield() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tick_shield"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property toggle_expand() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("toggle_expand"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property winp() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("winp"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jh_allword_success() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_allword_success")
            End Get
        End Property

        Friend ReadOnly Property jh_attentions() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_attentions")
            End Get
        End Property

        Friend ReadOnly Property jh_error_letter() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_error_letter")
            End Get
        End Property

        Friend ReadOnly Property jh_level_up() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_level_up")
            End Get
        End Property

        Friend ReadOnly Property jh_loading() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_loading")
            End Get
        End Property

        Friend ReadOnly Property jh_loose() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_loose")
            End Get
        End Property

        Friend ReadOnly Property jh_navigate_menu() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_navigate_menu")
            End Get
        End Property

        Friend ReadOnly Property jh_select_newgame_options() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_select_newgame_options")
            End Get
        End Property

        Friend ReadOnly Property jh_skip() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_skip")
            End Get
        End Property

        Friend ReadOnly Property jh_start_new_game() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_start_new_game")
            End Get
        End Property

        Friend ReadOnly Property jh_word_success() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("jh_word_success")
            End Get
        End Property

        Friend ReadOnly Property jh_words_base() As String
            Get
                Return ResourceManager.GetString("jh_words_base")
            End Get
        End Property

        Friend ReadOnly Property nfemale() As String
            Get
                Return ResourceManager.GetString("nfemale")
            End Get
        End Property

        Friend ReadOnly Property nmale() As String
            Get
                Return ResourceManager.GetString("nmale")
            End Get
        End Property

    End Module

End Namespace
