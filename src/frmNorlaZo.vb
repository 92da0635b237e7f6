''' <summary>
''' The import settings: which sets of default Norlevia data an import installs. The Fendevia
''' upgrade ticks its choices here and shows it from its settings button.
''' </summary>
Public Class frmNorlaZo

End Class
