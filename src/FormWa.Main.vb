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
		Application.Run(New FormWa)
	End Sub
       
	''' <summary>
	''' SyoSet(4) and SyoSet(5) start at the designer's point sizes, since FontSet cannot use 0.
	''' </summary>
	Dim SyoSet() As Integer = {0, 0, 0, 0, 8, 9, 0, 0, 0}
	Dim WarHozInd As Integer = 0
	Dim Wareki(7, 260) As String 'wareki_hoji
	Dim Wazi(2, 15) As String 'warezi
	
	Dim KenStr As String = ""
	Dim DisplyFg As Boolean = True
	Dim FullFileName(1) As String

End Class
