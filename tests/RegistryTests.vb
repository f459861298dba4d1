''' <summary>
''' Checks ReadData, WriteData and DeleteData under a test key kept apart from the program's own. A
''' missing value read once stores its default, so a later read returns that default. Deleting under
''' a missing key gives False.
''' </summary>
Public Class RegistryTests

    Private Const Key = "Software\SOLTATO\Server Control Test"

    <Fact>
    Public Sub ReadData_StoresAndReturnsTheDefaultForAMissingValue()
        DeleteData(Key, "Missing")
        Assert.Equal("기본", ReadData(Key, "Missing", "기본"))
        Assert.Equal("기본", ReadData(Key, "Missing", "다른 값"))
    End Sub

    <Fact>
    Public Sub WriteAndDeleteData_ReportSuccess_DeleteOfMissingKeyGivesFalse()
        Assert.True(WriteData(Key, "Value", "1"))
        Assert.Equal("1", ReadData(Key, "Value", ""))
        Assert.True(DeleteData(Key, "Value"))
        Assert.Equal("", ReadData(Key, "Value", ""))
        Assert.False(DeleteData(Key & "\Missing", "Value"))
    End Sub

End Class
