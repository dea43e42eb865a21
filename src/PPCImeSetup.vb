' Switches the Pocket PC soft input panel between input methods and IME conversion modes, then
' presses a row on the panel by sending it synthetic mouse clicks. SipSelector hides the panel,
' picks an input method GUID from the operation code and the OorN flag, and sets the IME
' conversion status. For the kana and symbol modes it then calls SipSelector2, which shows the
' panel again and clicks one row of its child window. NowSipPanelStat remembers the last
' operation, so a repeated call returns without touching the panel.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
''' <summary>
''' Pocket PC IME
''' </summary>
''' <remarks>
''' インポートあり
''' フックWindowクラスあり
''' </remarks>
Public Class PPCImeSetup
    '/////// PocketPC IME
    Private Const orgSIP_KANA_strCLSID As String = "1d07e4b2-dfac-11d1-a2e5-0000f8757270"
    Private Const orgSIP_ROMA_strCLSID As String = "bde4f120-5fcb-11d3-bf7d-00c04f395b9e"
    Private Const orgSIP_TEGAKIKENSAKU_strCLSID As String = "bb6e8371-06df-11d2-8c6a-0060977b4593"
    Private Const orgSIP_TEGAKI_strCLSID As String = "0cbea010-f68e-11d1-8c63-0060977b4593"

    ''' <summary>
    ''' Used in place of the first two GUIDs above when SipSelector gets a nonzero OorN.
    ''' </summary>
    Private Const orgSIP_KANA_10_strCLSID As String = "EA65F0E8-CCC5-4f15-A87A-5AB2F54ED0C5"
    Private Const orgSIP_ROMA_10_strCLSID As String = "EA65F0E9-CCC5-4f15-A87A-5AB2F54ED0C5"
    Private Const orgSIP_10_strCLSID As String = "9BBD6249-34B4-4cfe-934A-1F0607FB1D5C"

    ''' <summary>
    ''' Both fields are set from OorN on every call that gets past the early exits; cases 1 to 3
    ''' read orgSIP_KANA and cases 4 to 6 read orgSIP_ROMA.
    ''' </summary>
    Dim orgSIP_KANA As String
    Dim orgSIP_ROMA As String


    'よく使いそうなもの
    Private Const SIPF_OFF As Int32 = 0
    Private Const SIPF_ON As Int32 = 1
    Private Const SIPF_DOCKED As Int32 = 2
    Private Const SIPF_LOCKED As Int32 = 4

    Private Const IME_CMODE_ALPHANUMERIC As Int32 = 0
    Private Const IME_CMODE_NATIVE As Int32 = 1
    Private Const IME_CMODE_CHINESE As Int32 = 1
    Private Const IME_CMODE_HANGEUL As Int32 = 1
    Private Const IME_CMODE_HANGUL As Int32 = 1
    Private Const IME_CMODE_JAPANESE As Int32 = 1
    Private Const IME_CMODE_KATAKANA As Int32 = 2
    '
    ' window800.h からコピー
    Private Const IME_CMODE_LANGUAGE As Int32 = 3
    ''' <summary>
    ''' Bit flags combined with Or, so NATIVE Or FULLSHAPE gives 1 Or 8 = 9.
    ''' </summary>
    Private Const IME_CMODE_FULLSHAPE As Int32 = 8
    Private Const IME_CMODE_ROMAN As Int32 = 16
    Private Const IME_CMODE_CHARCODE As Int32 = 32
    Private Const IME_CMODE_HANJACONVERT As Int32 = 64
    Private Const IME_CMODE_SOFTKBD As Int32 = 128
    Private Const IME_CMODE_NOCONVERSION As Int32 = 256
    Private Const IME_CMODE_EUDC As Int32 = 512
    Private Const IME_CMODE_SYMBOL As Int32 = 1024
    Private Const IME_CMODE_FIXED As Int32 = 2048
    ''''''''''''''''''''''
    Private Const GW_CHILD As Int32 = 5

    ''' <summary>
    ''' SipSelector2 sends these in down/up pairs to imitate a tap; wParam 1 on the down message is
    ''' the standard left-button bit.
    ''' </summary>
    Private Const WM_LBUTTONDOWN As Int32 = &H201
    Private Const WM_LBUTTONUP As Int32 = &H202


    ' IMEコントロール
    Private Declare Function SipShowIM Lib "Coredll.dll" (ByVal Flags As Int32) As Boolean
    Private Declare Function SipGetCurrentIM Lib "Coredll.dll" (ByRef tCLSID As System.Guid) As Boolean
    Private Declare Function SipSetCurrentIM Lib "Coredll.dll" (ByRef tCLSID As System.Guid) As Boolean

    ' ＩＭＥ設定変更制御 
    Private Declare Function ImmGetContext Lib "Coredll.dll" (ByVal hWnd As System.IntPtr) As IntPtr
    Private Declare Function ImmReleaseContext Lib "Coredll.dll" (ByVal hWnd As System.IntPtr, ByVal hIMC As System.IntPtr) As Boolean
    Private Declare Function ImmSetConversionStatus Lib "Coredll.dll" (ByVal hIMC As System.IntPtr, ByVal fdwConversion As Int32, ByVal fdwSentence As Int32) As Boolean

    ''''  追加　２００５年６月２日    
    Private Declare Function FindWindow Lib "Coredll.dll" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Private Declare Function GetWindow Lib "Coredll.dll" (ByVal hWnd As IntPtr, ByVal uCmd As Int32) As IntPtr

    ''''  追加　２００５年６月２３日
    ' デバイスコンテキスト
    Private Declare Function GetDC Lib "Coredll.dll" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Sub ReleaseDC Lib "Coredll.dll" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr)
    Private Declare Function GetPixel Lib "Coredll.dll" (ByVal hDC As IntPtr, ByVal posX As Int32, ByVal posY As Int32) As Int32

    Private Declare Function SendMessage Lib "Coredll.dll" (ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wparam As Int32, ByVal lparam As Int32) As Int32

    ''' <summary>
    ''' -2 matches no operation code, so the first call to SipSelector always proceeds.
    ''' </summary>
    Dim NowSipPanelStat As Int32 = -2

    ''' <summary>
    ''' Op chooses the mode listed below; OorN = 0 selects the first kana/romaji GUID pair, and any
    ''' other value selects the _10 pair.
    ''' </summary>
    Public Sub SipSelector(ByVal Op As Int32, ByVal OorN As Int32)

        ' かなキー入力切り替えLabel1 かんたん入力 丸キー１文字入力 かんたん入力１０ボタンのとき１　10キーは0

        '   SIP Ops Select
        '       0= Kana     
        '       1= Hira     
        '       2= Numeric  
        '       3= Kigou
        '       4= Hira2     
        '       5= Kana2     
        '       6= Kigou2
        '       7= Tegaki Kensaku
        '       8= Tegaki     
        '
        Dim hContext As IntPtr = IntPtr.Zero
        Dim hWnd As IntPtr = IntPtr.Zero

        ' A repeated Op returns here, even if SipShowIMOff has hidden the panel since the last
        ' call.
        If Op = NowSipPanelStat Then Exit Sub
        ' The new Op is stored before the switch is attempted.
        NowSipPanelStat = Op

        ' Every accepted call hides the panel first; only the modes that call SipSelector2 show it
        ' again.
        SipShowIM(SIPF_OFF)

        ' -1 means hide only; because it was stored above, a second -1 returns at the first check.
        If Op = -1 Then Exit Sub


        ''''''''' 20050616変更'''''''
        If OorN = 0 Then
            orgSIP_KANA = orgSIP_KANA_strCLSID
            orgSIP_ROMA = orgSIP_ROMA_strCLSID
        Else
            orgSIP_KANA = orgSIP_KANA_10_strCLSID
            orgSIP_ROMA = orgSIP_ROMA_10_strCLSID
        End If
        '''''''''''''''''''''''''''''''

        Select Case Op
            ' Op 0 does nothing after the hide above, so the panel stays off.
            Case 0  'Kana
            Case 1  'Hira
                ' Cases 1 to 6 share one pattern: set the input method, get the IME context for
                ' the zero hWnd, set the conversion flags, release the context, then click a panel
                ' row through SipSelector2.
                Dim stRHira As New Guid(orgSIP_KANA)
                SipSetCurrentIM(stRHira)
                hContext = ImmGetContext(hWnd)
                ' The only difference between the Hira and Kana cases is the sentence argument: 1
                ' here and 0 in case 2.
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 1)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("かな")
            Case 2  'Kana
                Dim stRKana As New Guid(orgSIP_KANA)
                SipSetCurrentIM(stRKana)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 0)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("かな")
            Case 3  'Kigou
                Dim stRKigou As New Guid(orgSIP_KANA)
                SipSetCurrentIM(stRKigou)
                hContext = ImmGetContext(hWnd)
                ' Symbol mode uses IME_CMODE_SYMBOL (1024) alone, without the native and
                ' full-shape bits.
                ImmSetConversionStatus(hContext, IME_CMODE_SYMBOL, 0)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("記号")
            Case 4  'Hira2
                ' Cases 4 to 6 repeat cases 1 to 3 with the romaji GUID instead of the kana one.
                Dim stRHira As New Guid(orgSIP_ROMA)
                SipSetCurrentIM(stRHira)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 1)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("かな")
            Case 5  'Kana2
                Dim stRKana As New Guid(orgSIP_ROMA)
                SipSetCurrentIM(stRKana)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 0)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("かな")
            Case 6  'Kigou2
                Dim stRKigou As New Guid(orgSIP_ROMA)
                SipSetCurrentIM(stRKigou)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_SYMBOL, 0)
                ImmReleaseContext(hWnd, hContext)
                SipSelector2("記号")
            Case 7  '手書き検索
                ' The handwriting modes make no SipSelector2 call, so the panel is left hidden.
                Dim stRKensaku As New Guid(orgSIP_TEGAKIKENSAKU_strCLSID)
                SipSetCurrentIM(stRKensaku)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 1)
                ImmReleaseContext(hWnd, hContext)
            Case 8  'Tegaki
                Dim stRTegaki As New Guid(orgSIP_TEGAKI_strCLSID)
                SipSetCurrentIM(stRTegaki)
                hContext = ImmGetContext(hWnd)
                ImmSetConversionStatus(hContext, IME_CMODE_NATIVE Or IME_CMODE_FULLSHAPE, 1)
                ImmReleaseContext(hWnd, hContext)
            ' Any other Op is still stored, and the panel stays hidden.
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Shows the panel and taps the row named by IStr, but only if the pixel at x 2 on that row has
    ''' the expected colour value.
    ''' </summary>
    Private Sub SipSelector2(ByVal IStr As String)
        'sysmsgjis.h　参照 (C:\Program Files\Microsoft eMbedded C++ 4.0\EVC\wce500\inc)
        Dim tRGB As Int32
        Dim hDestWnd As IntPtr, hDC As IntPtr, hwnd2 As IntPtr
        Dim PosY As Int32, lParam As Int32
        ' Each label maps to a row Y for the pixel test and a click lParam with x in the low word
        ' and y in the high word. For example, &H90009 is x 9, y 9 and &H190009 is x 9, y 25, so
        ' each click lands 7 pixels below its PosY, and the rows are 16 apart.
        Select Case IStr
            Case "かな"
                PosY = 2
                lParam = &H90009
            Case "カナ"
                PosY = 18
                lParam = &H190009
            Case "小字", "英数"
                PosY = 34
                lParam = &H290009
            Case "記号"
                PosY = 66
                lParam = &H490009
            ' Unknown labels return before the panel is shown.
            Case Else
                Exit Sub
        End Select
        SipShowIM(SIPF_ON)
        hwnd2 = FindWindow("SipWndClass", "")  ' WINCEでは、SipShowIMで開かれたウィンドウが出なくなったため必要
        ' Without the panel window or its first child there is nothing to click, so the method
        ' returns quietly.
        If hwnd2.Equals(IntPtr.Zero) Then Exit Sub

        hDestWnd = GetWindow(hwnd2, GW_CHILD)
        If hDestWnd.Equals(IntPtr.Zero) Then Exit Sub

        ' The DC is released on both the early exit and the click path.
        hDC = GetDC(hDestWnd)
        tRGB = GetPixel(hDC, 2, PosY)
        ' 黒は-1, 壁紙の色は0なので除外
        If (tRGB = -1) Or (tRGB = 0) Or (tRGB <> 12632256) Then
            ReleaseDC(hDestWnd, hDC)
            Exit Sub
        End If
        ' A down then up at the same point makes the child window treat it as a tap on that row.
        SendMessage(hDestWnd, WM_LBUTTONDOWN, 1, lParam)
        SendMessage(hDestWnd, WM_LBUTTONUP, 0, lParam)
        ReleaseDC(hDestWnd, hDC)
    End Sub

    ''' <summary>
    ''' Hides the panel directly; NowSipPanelStat keeps its last value.
    ''' </summary>
    Public Sub SipShowIMOff()
        SipShowIM(SIPF_OFF)
    End Sub

End Class
