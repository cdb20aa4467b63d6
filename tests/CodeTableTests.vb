Imports _8x8_USB
Imports Xunit

' The fields are Shared: every test sets what it reads, and all stay in this one class so that
' xunit runs them one after another.
Public Class CodeTableTests

    <Fact>
    Public Sub KeepsAPatternPerCode()
        Dim pattern = New Boolean() {True, False, True}
        Code_table.TS_200 = pattern
        Dim table As New Code_table()

        Assert.Same(pattern, Code_table.TS_200)
    End Sub

    <Fact>
    Public Sub PicksAPatternByCodeThroughTS()
        Dim pattern = New Boolean(63) {}
        Code_table.TS_65 = pattern
        Code_table.TS = Enumerable.Range(0, 256).Select(
            Function(code) GetType(Code_table).GetField("TS_" & code).GetValue(Nothing)).ToArray()

        Assert.Same(pattern, DirectCast(Code_table.TS(65), Boolean()))

        ' TS holds the array itself: a change to an element shows through it.
        pattern(9) = True
        Assert.True(DirectCast(Code_table.TS(65), Boolean())(9))

        ' A new array in the field leaves TS on the old one.
        Code_table.TS_65 = New Boolean(63) {}
        Assert.Same(pattern, Code_table.TS(65))

        ' An element of another type fails the cast.
        Code_table.TS(66) = "B"
        Assert.Throws(Of InvalidCastException)(Function() DirectCast(Code_table.TS(66), Boolean()))
    End Sub

End Class
