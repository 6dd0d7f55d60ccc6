Public Class TipologiaRinforzo

End Class
