Public Class 使用法

    ''' <summary>
    ''' The Close1 button dismisses this window.
    ''' </summary>
    Private Sub Close1_Click(sender As Object, e As EventArgs) Handles Close1.Click
        Me.Close()
    End Sub

    Private Sub 使用法_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Location is honored only when the start position is Manual, so this must be set before
        ' the window is placed at 100, 50 on screen.
        StartPosition = FormStartPosition.Manual
        Location = New Point(100, 50)
        ' The window is the 800 x 450 picture plus 70 pixels high, and as wide as the picture's left
        ' edge, the picture and 40 pixels for the right margin and frame.
        Me.Width = Pic1.Left + 800 + 40
        Me.Height = 450 + 70
        ' The picture box is fixed at 800 x 450 before the bitmap is created, because the bitmap
        ' takes its size from Pic1.
        Pic1.Width = 800
        Pic1.Height = 450

        Dim x As String
        ' j is the line pitch in pixels and kh is the y position of the next line; the Double
        ' products are converted back to Integer when assigned to kh.
        Dim j As Integer = 25
        Dim kh As Integer = 0

        ' All text is drawn once into this off-screen bitmap, which is then shown as the picture
        ' box image.
        Dim bm As New Bitmap(Pic1.Width, Pic1.Height)
        Dim hb As Graphics = Graphics.FromImage(bm)

        Dim fg1 As New Font("MS UI Gothic", 12)


        '              *****************使用法描画　************************
        '*******************  使用法図の描画  ***********************
        kh = j * 0.2
        x = ""
        hb.DrawString(x, fg1, Brushes.Black, 0, 0)

        x = "　　　　   使用方法と注意 　  　　　　　　　　　　　　　　　　　　　　　                      山田太郎"
        ' The heading is drawn at kh = 25 * 0.2 = 5 pixels from the top.
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        ' The gap after the heading is 1.2 lines, so kh = 5 + 30 = 35. Each later item adds 25, so
        ' item 16 lands at 35 + 15 * 25 = 410, inside the 450-pixel bitmap.
        kh = kh + j * 1.2
        x = " 1. 実験装置配置図のようにスピーカー、マイク、運動物体をセットする。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 2. パルス音（1㎳以下）とパルス間隔（初期設定10ms）を確認したいときは「音テスト」、「音停止」をクリックする。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 3. 左側の室温、右側の最初の表示範囲を入れて、「距離測定開始」をする。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 4. 最初はエラーで停止することがあるが数回栗繰り返すと右上のbuffer#がー、＋と交互に切り替わるようになり正常化する。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 5. 右上のreadSammpling 100kHzで読み込んだ音の波形が下部に表示される。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 6. 測定後、上部の「v-t図」、「a-t 図」で速度、加速度が表示される。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 7. 図の1点をクリックすると位置、速度、加速度の値が図の上部に表示される。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 8. 図中でマウスをドラッグするとマウスドラッグ時間間隔が右に表示される。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 9. 波形を左右に移動したいときは、'全波形表示'（赤色）の下のバーを移動させるか、左右端をクリックする  "
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 10. 波形を上下に移動したいときは、左側のup,downの矢印をクリックする。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 11. 上部の3点平均ありを選ぶと'x-t図'クリックごとに前後3点を平均して表示、ばらつき小となる。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 12　3点平均なし'にしてx-t図をクリックすると元の値で再表示される。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 13. 画面表示の時間幅は画面下部の'示時間で変更できる。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 14. 表示画面のデータを残したいときは {名前を付けて保存} をクリックして、新ファイル名(*.dat)を入力する。 "
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 15. {保存データの呼び出し} を押すと、フォルダとファイル名が表示されるので、該当ファイル名を選ぶ。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)

        kh = kh + j
        x = " 16. データの必要部分だけを保存するには、右下に時間を入れてトリミング「実行」を押す。"
        hb.DrawString(x, fg1, Brushes.Black, 0, kh)
        ' The font and Graphics are released once drawing ends; the bitmap is kept because the
        ' picture box goes on displaying it.
        fg1.Dispose()
        hb.Dispose()
        Pic1.Image = bm
        '********************end of display tutorial*****************
    End Sub


End Class
