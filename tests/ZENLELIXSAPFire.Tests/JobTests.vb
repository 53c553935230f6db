Public Class JobTests
    ' The VB ZenlelixGo class does not declare these two readers of the engine's case table.
    Declare Sub Go_JobCaseGetNumber Lib "ZenlelixGo.dll" (ByRef iModel As Integer, ByRef nCase As Integer, ByRef kFatal As Integer)
    Declare Sub Go_JobCaseGetName Lib "ZenlelixGo.dll" (ByRef iModel As Integer, ByRef jcase As Integer, ByRef name As Short, ByRef nameLength As Integer, ByRef kFatal As Integer)

    Private Shared Function DefineStaticLin(iModel As Integer, acase As String, aCaseStiff As String, ByRef kError As Integer) As Integer
        Dim nLoadDim = 1, jcase = 0, kFatal = 0
        ZenlelixGo.Go_JobCaseStaticLin(iModel, acase, aCaseStiff, nLoadDim, jcase, kError, kFatal, acase.Length, aCaseStiff.Length)
        Return jcase
    End Function

    <Fact>
    Public Sub DefinedCasesAreReadBack()
        Dim iModel = 101, kError = -1, nCase = 0, kFatal = 0, jcase = 2, nameLength = 8
        Assert.Equal(1, DefineStaticLin(iModel, "DEAD", "", kError))
        Assert.Equal(2, DefineStaticLin(iModel, "LIVE", "DEAD", kError))
        Assert.Equal(ZenlelixGo.Go_kErrorCaseNoneFCN(), kError)
        Go_JobCaseGetNumber(iModel, nCase, kFatal)
        Assert.Equal(2, nCase)
        Dim name(7) As Short
        Go_JobCaseGetName(iModel, jcase, name(0), nameLength, kFatal)
        Assert.Equal("LIVE    ", New String(Array.ConvertAll(name, Function(c) ChrW(c))))
    End Sub

    <Fact>
    Public Sub UnknownCaseNameGivesCaseError()
        Dim kError = 0
        DefineStaticLin(102, "LIVE", "NOSUCHCASE", kError)
        Assert.Equal(ZenlelixGo.Go_kErrorCaseExistCaseFCN(), kError)
    End Sub
End Class
