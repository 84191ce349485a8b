' Passes configuration reads and saves straight through to a new ConfigDAL instance and adds no
' checks of its own.
Imports CamadaDTO
Imports CamadaDAL

Public Class ConfigBLL
    Public Function GetConfig() As CamadaDTO.Config
        Dim _ConfigDAL As New ConfigDAL

        Return _ConfigDAL.GetConfig
    End Function
    Public Function Salvar(cls As Config)
        Dim _ConfigDAL As New ConfigDAL
        Return _ConfigDAL.Salvar(cls)
    End Function
End Class
