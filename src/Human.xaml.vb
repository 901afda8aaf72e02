' Fills one face card from three integer codes given to the constructor: age is shown as text,
' gender picks a label, and expression picks an image.
Imports System.Windows.Controls
Imports System.Windows.Media.Imaging

Public Class Human
    '表情、年齢、性別
    Public Sub New(表情 As Integer, 年齢 As Integer, 性別 As Integer)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        'UI更新
        '年齢
        TB_年齢.Text = "推定年齢：" & 年齢 & "才"
        '性別
        If 性別 = 0 Then
            TB_性別.Text = "推定性別：女性"
        ElseIf 性別 = 1 Then
            TB_性別.Text = "推定性別：男性"
        Else
            ' Any gender code other than 0 or 1 lands here, negative values included.
            TB_性別.Text = "推定性別：不明"
        End If
        '表情
        If 表情 = 1 Then
            IMG.Source = New BitmapImage(New Uri("Resources/ex_1.png", UriKind.RelativeOrAbsolute))
        ElseIf 表情 = 2 Then
            IMG.Source = New BitmapImage(New Uri("Resources/ex_2.png", UriKind.RelativeOrAbsolute))
            ' Only expression 2 replaces the white background set in the markup; codes outside 1
            ' to 5 leave the image empty.
            grall.Background = Windows.Media.Brushes.Pink
        ElseIf 表情 = 3 Then
            IMG.Source = New BitmapImage(New Uri("Resources/ex_3.png", UriKind.RelativeOrAbsolute))
        ElseIf 表情 = 4 Then
            IMG.Source = New BitmapImage(New Uri("Resources/ex_4.png", UriKind.RelativeOrAbsolute))
        ElseIf 表情 = 5 Then
            IMG.Source = New BitmapImage(New Uri("Resources/ex_5.png", UriKind.RelativeOrAbsolute))
        End If

    End Sub


End Class
