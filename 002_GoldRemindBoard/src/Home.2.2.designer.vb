Partial Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

End Class
