Imports JRO
Imports Scripting
Imports System.Data.SqlClient
Imports System.Math
Imports System.Deployment.Application


Partial Public Class frmProjects
    Inherits System.Windows.Forms.Form


End Class
