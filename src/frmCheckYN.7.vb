Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

#Region "保存"

   '---------------------------------------------------------------------------------
   '   [引数]  なし
   '   [戻値]  なし
   '---------------------------------------------------------------------------------
   Public Sub Hozon15()

   End Sub

#End Region

End Class
