Imports OTIISSystemLib
Imports OTIISDBLib
Imports ElmeZo

Public Class CGlobals


End Class
