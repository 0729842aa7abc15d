Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a cleared game state in an empty working folder, and closes the forms it
''' left open. Handlers are reached the way a click or a timer reaches them: through the protected
''' On... method that raises the event the designer wired.
''' </summary>
Public MustInherit Class GameTest
    Implements IDisposable

    Protected ReadOnly Storage As New Storage With {.Sound = False, .NewGame = False, .PlayerPoints = 0, .Level = 0,
                                                     .TimeRemainingTicker = 0, .Saving = False, .Loading = False}
    Private ReadOnly startFolder As String = Directory.GetCurrentDirectory()
    Protected ReadOnly WorkFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Protected Sub New()
        Directory.SetCurrentDirectory(WorkFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Directory.SetCurrentDirectory(startFolder)
        Directory.Delete(WorkFolder, True)
    End Sub

    Protected Shared Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Protected Shared Sub Tick(timer As Timer, Optional times As Integer = 1)
        For i = 1 To times
            Raise(timer, "OnTick")
        Next
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Protected Shared Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function

    Protected Shared Function Shows(control As Control, image As Bitmap) As Boolean
        Return DirectCast(control.BackgroundImage, Bitmap).GetPixel(0, 0) = image.GetPixel(0, 0)
    End Function

    ''' <summary>The menu, opened as the program opens it at the start.</summary>
    Protected Shared Function OpenMenu() As Game_Menu
        MyProject.Forms.Game_Menu.Show()
        Return OpenForm(Of Game_Menu)()
    End Function

    ''' <summary>A new game's board, opened as the menu's New Game opens it.</summary>
    Protected Function NewBoard() As Main
        Storage.Sound = True
        Storage.NewGame = True
        MyProject.Forms.Main.Show()
        Return OpenForm(Of Main)()
    End Function

    Protected Shared Function BlocksOf(board As Main) As List(Of PictureBox)
        Return board.Controls.OfType(Of PictureBox)().Where(Function(box) box IsNot board.btn_Sound).ToList()
    End Function

    Protected Shared Function FirstIce(board As Main) As PictureBox
        Return BlocksOf(board).First(Function(box) Shows(box, Art.ice_block))
    End Function

    Protected Shared Function FirstBomb(board As Main) As PictureBox
        Return BlocksOf(board).First(Function(box) Shows(box, Art.ice_bomb_block))
    End Function

    Protected Shared Function IsBlock(box As PictureBox) As Boolean
        Return Shows(box, Art.ice_block) OrElse Shows(box, Art.ice_bomb_block)
    End Function
End Class
