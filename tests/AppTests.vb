Imports System.Drawing
Imports System.Globalization
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Uses reflection on non-public members, so renaming any of them breaks these tests only at run
''' time.
''' </summary>
Public Class AppTests
    ''' <summary>
    ''' Any type from the application serves to locate its assembly.
    ''' </summary>
    Private Shared ReadOnly Program As Assembly = GetType(QC_Monitor_VB.splash).Assembly
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    <Fact>
    Public Sub StartOpensTheSplashShowingItsImage()
        ' Passing True lets the non-public constructor be used.
        Dim application As Object = Activator.CreateInstance(Program.GetType("My.MyApplication"), True)
        ' Calling this directly fills MainForm without starting the application's message loop.
        application.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(application, Nothing)
        Dim mainForm As Form = CType(application.GetType().GetProperty("MainForm", Hidden).GetValue(application), Form)
        Assert.IsType(Of QC_Monitor_VB.splash)(mainForm)
        Assert.NotNull(mainForm.BackgroundImage)
    End Sub

    <Fact>
    Public Sub EveryResourceBitmapLoadsAlsoUnderAnotherCulture()
        Dim resources As Type = Program.GetType("My.Resources.Resources")
        Dim bitmaps = resources.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' Pins the resource bitmap count, so adding or removing one needs this number changed.
        Assert.Equal(23, bitmaps.Count)
        ' The Nothing pass clears the shared static Culture, testing default lookup and leaving it
        ' reset afterwards.
        For Each culture In {New CultureInfo("fr-FR"), Nothing}
            resources.GetProperty("Culture", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, culture)
            For Each bitmap In bitmaps
                Assert.True(bitmap.GetValue(Nothing) IsNot Nothing, bitmap.Name)
            Next
        Next
    End Sub
End Class
