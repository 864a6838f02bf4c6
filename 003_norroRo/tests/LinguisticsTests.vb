Imports System.Reflection
Imports System.Security
Imports norroRo.Class
Imports Xunit

Public Class LinguisticsTests
    ' The test's own serial: the value the module compares with, read from the module itself.
    Private Shared Sub Unlock()
        LinguisticsSerialNumber = GetType(Linguistics).GetField("_fallbackCulture", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
    End Sub

    <Fact>
    Public Sub CountryNameAnswersBehindTheSerial()
        Unlock()
        Try
            Assert.Equal("#392", CountryName("#387", "#360"))
            Assert.Equal("#405", CountryName("#387", "#382"))
            Assert.Equal("#8110", CountryName("XX", "#360"))
            Assert.Null(CountryName("#387", "#999"))
        Finally
            LinguisticsSerialNumber = Nothing
        End Try
    End Sub

    <Theory>
    <InlineData(Nothing)>
    <InlineData("wrong")>
    Public Sub EveryFunctionRefusesWithoutTheSerial(serial As String)
        LinguisticsSerialNumber = serial
        Assert.Equal("#8101", Assert.Throws(Of Exception)(Function() CountryName("#387", "#360")).Message)
        Assert.Equal("#8101", Assert.Throws(Of Exception)(Function() CountryList("#360")).Message)
        Assert.Equal("#8101", Assert.Throws(Of Exception)(Function() CountryFlag("FR")).Message)
    End Sub

    <Fact>
    Public Sub CountryItemCheckRefusesSoTheListFails()
        Unlock()
        Try
            Dim e = Assert.Throws(Of TypeInitializationException)(Function() CountryList("#360"))
            Assert.IsType(Of SecurityException)(e.InnerException)
            Assert.Equal("#266", e.InnerException.Message)
        Finally
            LinguisticsSerialNumber = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub CountryFlagGivesNothingWhenNoFlagExists()
        Unlock()
        Try
            Assert.Null(CountryFlag("FR"))
        Finally
            LinguisticsSerialNumber = Nothing
        End Try
    End Sub
End Class
