' An empty class, compiled with implicit conversions allowed and declarations required.
Option Strict Off
Option Explicit On

Public Class FormTenkai


End Class
