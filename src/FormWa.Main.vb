Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

Partial Public Class FormWa
	Inherits System.Windows.Forms.Form

	#Region " Windows フォーム デザイナの生成したコード "

	Public Sub New()
		MyBase.New()
           
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
           
		'InitializeComponent() 呼び出しの後で初期化を追加します。
		
	End Sub
       
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
       
#End Region
       
	Public Shared Sub Main()
		' Run shows this form and runs the message loop until the form closes. Only after that
		' does Main return and the program end.
		Application.Run(New FormWa)
	End Sub
       
	''' <summary>
	''' This holds nine elements, 0 to 8. Any index past 8 throws IndexOutOfRangeException.
	''' SyoSet(4) and SyoSet(5) start at the designer's point sizes, since FontSet cannot use 0.
	''' </summary>
	Dim SyoSet() As Integer = {0, 0, 0, 0, 8, 9, 0, 0, 0}
	Dim WarHozInd As Integer = 0
	''' <summary>
	''' Both bounds are inclusive: the first index runs 0 to 7 and the second 0 to 260, giving 8
	''' × 261 = 2088 slots.
	''' </summary>
	Dim Wareki(7, 260) As String 'wareki_hoji
	''' <summary>
	''' This gives 3 × 16 = 48 slots, with indices 0 to 2 and 0 to 15.
	''' </summary>
	Dim Wazi(2, 15) As String 'warezi
	
	''' <summary>
	''' This starts as an empty string, not Nothing, so string calls work before the first
	''' assignment.
	''' </summary>
	Dim KenStr As String = ""
	Dim DisplyFg As Boolean = True
	''' <summary>
	''' This gives two slots, at indices 0 and 1.
	''' </summary>
	Dim FullFileName(1) As String

End Class
