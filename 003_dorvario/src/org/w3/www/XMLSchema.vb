Option Strict Off
Option Explicit On

Namespace Global

End Namespace
