' Entity Framework context that takes its connection and model settings from the named LVEntities
' config entry, and exposes four table sets.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure

Public Class LVEntities
    Inherits DbContext

    Public Sub New()
        MyBase.New("name=LVEntities")
    End Sub

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        ' Throwing here stops Code First from building the model by convention, so the model must
        ' come from the connection string's metadata.
        Throw New UnintentionalCodeFirstException()
    End Sub

    Public Overridable Property velvovo_LV_Processos() As DbSet(Of velvovo_LV_Processos)
    Public Overridable Property velvovo_LV_UserValidation() As DbSet(Of velvovo_LV_UserValidation)
    Public Overridable Property velvovo_LV_ECC() As DbSet(Of velvovo_LV_ECC)

    Public Overridable Property velvovo_LV_Produtos() As DbSet(Of velvovo_LV_Produtos)
End Class
