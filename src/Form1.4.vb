Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
   Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
