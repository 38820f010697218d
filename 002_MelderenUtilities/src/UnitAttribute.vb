'All Classes deriving should have the public access modifier
Public Class Unit

End Class
Public Class UnitAttribute
    Inherits Attribute
    Private m_Title As String
    Private m_Description As String
    Private m_Version As Version
    ''' <summary>
    ''' Drawing.Image comes from System.Drawing, so this library must reference that assembly.
    ''' </summary>
    Private m_Photo As Drawing.Image
    Private m_Copyright As String
    Private m_Company As String

End Class
