''' <summary>
''' Collects every concrete Form type from both program assemblies, expects exactly 33 of them, and
''' creates each one to check that its constructor gives it at least one control.
''' </summary>
Public Class FormsTests
    <Fact>
    Public Sub EveryFormOfBothProgramsIsCreatedWithItsControlsAndResources()
        Dim forms = GetType(デジそろ.fログイン).Assembly.GetTypes().
            Concat(GetType(更新処理.f更新処理).Assembly.GetTypes()).
            Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract).ToList()
        Assert.Equal(33, forms.Count)
        For Each t In forms
            Using f As Form = CType(Activator.CreateInstance(t), Form)
                Assert.NotEmpty(f.Controls)
            End Using
        Next
    End Sub
End Class
