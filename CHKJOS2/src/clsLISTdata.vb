''' <summary>
''' One entry of a drop-down list: FRMchk_jos binds the lists with DisplayMember "LISTName" and
''' ValueMember "LISTVALUE". The value is kept as passed (Integer for the colour and unit lists,
''' String for the chip list).
''' </summary>
Public Class clsLISTdata
    Dim objVALUE As Object
    Dim strNAME As String

    Public Sub New(ByVal value As Object, ByVal name As String)
        objVALUE = value
        strNAME = name
    End Sub

    Public ReadOnly Property LISTVALUE() As Object
        Get
            LISTVALUE = objVALUE
        End Get
    End Property

    Public ReadOnly Property LISTName() As String
        Get
            LISTName = strNAME
        End Get
    End Property

End Class
