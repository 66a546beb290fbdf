' Gives the Wizzard form two shared byte codes: IRDAOK as 1, IRDAFailed as 0.
Option Strict Off
Imports System.io



Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

    Private Shared IRDAOK As Byte = 1
    Private Shared IRDAFailed As Byte = 0

End Class
