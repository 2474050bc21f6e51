Partial Class FormGoodsInStat
    Inherits StorageCommonA.FormCss

End Class
