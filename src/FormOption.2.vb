Partial Public Class FormOption
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナ生成のコード "


#End Region

End Class
