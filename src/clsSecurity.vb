''' <summary>
''' Hands out a data source password and firm names only after the caller has set Developer to the
''' one accepted name. For any other value, including when Developer was never set, every property
''' returns a row of asterisks.
''' </summary>
Public Class clsSecurity
    Dim m_Developer As String
    Private Const ALLOWED_DEVELOPER As String = "Contoso Developer"
    Public ReadOnly Property DataSourcePassword()
        Get
            ' The check runs on every read, so changing Developer later changes what the next read
            ' returns.
            If m_Developer = ALLOWED_DEVELOPER Then
                Return "<DATA_SOURCE_PASSWORD>"
            Else
                Return "**************"
            End If
        End Get
    End Property
    ''' <summary>
    ''' Write-only, so the stored name can't be read back; set it before reading the other
    ''' properties.
    ''' </summary>
    Public WriteOnly Property Developer()
        Set(ByVal value)
            m_Developer = value
        End Set
    End Property
    Public ReadOnly Property Firm()
        Get
            If m_Developer = ALLOWED_DEVELOPER Then
                Return "مؤسسة الواحة للتجارة"
            Else
                Return "**************"
            End If
        End Get
    End Property
    Public ReadOnly Property FirmEn()
        Get
            If m_Developer = ALLOWED_DEVELOPER Then
                ' Returns the same text as Firm.
                Return "مؤسسة الواحة للتجارة"
            Else
                Return "**************"
            End If
        End Get
    End Property
End Class
