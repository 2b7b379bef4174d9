Option Strict Off
Option Explicit On

Namespace org.w3.www

End Namespace
