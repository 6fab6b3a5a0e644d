''' <summary>
''' Writes whole sets: every texture on one variant, and every saved set in the current layout.
''' </summary>
Public Class FSXE_FullSetXml

    ''' <summary>
    ''' Sets every texture of FSXE_Texture_Set_Props to the variant setName and writes
    ''' sets\setName\data.xml; the paths are then read back from that file.
    ''' </summary>
    Public Shared Sub CreateFullSet(ByVal setName As String, ByVal newFolder As Boolean)

        For Each prop As Reflection.PropertyInfo In GetType(FSXE_Texture_Set_Props).GetProperties()
            If prop.PropertyType Is GetType(String) And Not prop.Name.EndsWith("Path") Then prop.SetValue(Nothing, setName)
        Next

        FSXE_Texture_Set_Functions.CreateNewSet(setName, newFolder)

        Dim selectedSet As String = FSXE_Data_Class.CurrSelName
        FSXE_Data_Class.CurrSelName = setName
        FSXE_Texture_Set_Functions.PopCurrSetDetails()
        FSXE_Data_Class.CurrSelName = selectedSet

    End Sub

    ''' <summary>
    ''' Loads each saved set and writes its data.xml again in the current layout.
    ''' </summary>
    Public Shared Sub UpdateSetXmls()

        Dim selectedSet As String = FSXE_Data_Class.CurrSelName

        For Each setFolder As String In IO.Directory.GetDirectories(FSXE_Data_Class.FSXEAppData & "\sets")
            FSXE_Data_Class.CurrSelName = IO.Path.GetFileName(setFolder.Replace("\"c, "/"c))
            FSXE_Texture_Set_Functions.PopCurrSetDetails()
            FSXE_Texture_Set_Functions.CreateNewSetXml(FSXE_Data_Class.CurrSelName)
        Next

        FSXE_Data_Class.CurrSelName = selectedSet

    End Sub

End Class
