' Maps the form's sound buttons to audio files in the process current directory and hands each
' path to PlayByName. Most handlers play one hard-coded file name, grouped by menu. The custom
' slots instead take their file name from the clicked control's own Name. A left click on a custom
' slot plays its file when it exists; otherwise it opens the shared OpenFile1 dialog and copies
' the chosen mp3 into the current directory under the slot's name. A right click on a slot reopens
' that dialog whether or not the file exists, and the link handlers pass fixed addresses to
' OpenURL.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '------------------------------1组音效菜单文件名称----------------------------------
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Every fixed-sound button builds its path from CurDir(), the process current directory at
        ' the moment of the click, not from a stored folder. The custom-sound dialogs restore the
        ' current directory, so a file picked elsewhere does not move these paths.
        PlayByName(CurDir() & "\tuolaji.mp3")
    End Sub

    ''' <summary>
    ''' The path is rebuilt on every click and nothing here calls File.Exists, so a file missing
    ''' from the current directory is left to PlayByName to handle.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        PlayByName(CurDir() & "\police.mp3")
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        PlayByName(CurDir() & "\motuoche.mp3")
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        PlayByName(CurDir() & "\basiccar.mp3")
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        PlayByName(CurDir() & "\carbeep.mp3")
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        PlayByName(CurDir() & "\dianchebell.mp3")
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        PlayByName(CurDir() & "\busbell.mp3")
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        PlayByName(CurDir() & "\jipuche.mp3")
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        PlayByName(CurDir() & "\tank.mp3")
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' The name is passed exactly as spelled here, so the file on disk must match this spelling
        ' for the button to find it.
        PlayByName(CurDir() & "\brark.mp3")
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        PlayByName(CurDir() & "\flycar.mp3")
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        PlayByName(CurDir() & "\zhishengji.mp3")
    End Sub


    '------------------------------2组音效菜单文件名称----------------------------------
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Group 2 follows the same pattern of one fixed file per button. The button numbers rise
        ' with the list, but the file comes only from the string in each handler.
        PlayByName(CurDir() & "\breakglass.mp3")
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        PlayByName(CurDir() & "\dalei.mp3")
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        PlayByName(CurDir() & "\dayu.mp3")
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        PlayByName(CurDir() & "\bohao.mp3")
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        PlayByName(CurDir() & "\dogbug.mp3")
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        PlayByName(CurDir() & "\firealarm.mp3")
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        PlayByName(CurDir() & "\calling.mp3")
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        PlayByName(CurDir() & "\addhotwater.mp3")
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        PlayByName(CurDir() & "\chongmatong.mp3")
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        PlayByName(CurDir() & "\qiaomen.mp3")
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        PlayByName(CurDir() & "\kaiping.mp3")
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        PlayByName(CurDir() & "\sayingbi.mp3")
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        PlayByName(CurDir() & "\kesou.mp3")
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        PlayByName(CurDir() & "\haqian.mp3")
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        PlayByName(CurDir() & "\keyboard.mp3")
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        PlayByName(CurDir() & "\gunshoot.mp3")
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        PlayByName(CurDir() & "\zhanxian.mp3")
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        PlayByName(CurDir() & "\bishi.mp3")
    End Sub

    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        PlayByName(CurDir() & "\caishichang.mp3")
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        PlayByName(CurDir() & "\cangying.mp3")
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        PlayByName(CurDir() & "\oilonfire.mp3")
    End Sub

    '------------------------------3组音效菜单文件名称----------------------------------
    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        ' Group 3 runs from Button91 up to Button96 and then from Button102 down to Button97, so a
        ' button's position on the menu does not follow its number.
        PlayByName(CurDir() & "\yaolan.mp3")
    End Sub


    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        PlayByName(CurDir() & "\yudexuanlv.mp3")
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        PlayByName(CurDir() & "\hotdance.mp3")
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        PlayByName(CurDir() & "\xiari.mp3")
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        PlayByName(CurDir() & "\wangchunfeng.mp3")
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        PlayByName(CurDir() & "\worldend.mp3")
    End Sub


    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        PlayByName(CurDir() & "\katong.mp3")
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        PlayByName(CurDir() & "\wushatuanmie.mp3")
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        PlayByName(CurDir() & "\sony.mp3")
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        PlayByName(CurDir() & "\tiptap.mp3")
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        PlayByName(CurDir() & "\jazz.mp3")
    End Sub

    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        PlayByName(CurDir() & "\beatsound.mp3")
    End Sub

    '------------------------------4组音效菜单文件名称----------------------------------
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        ' Group 4 starts with Button108 and then lists Button138 down to Button115. The blank line
        ' after the call has no effect.
        PlayByName(CurDir() & "\ygfq1.mp3")

    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        PlayByName(CurDir() & "\shanzuiba.mp3")
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        PlayByName(CurDir() & "\dapenti.mp3")
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        PlayByName(CurDir() & "\guaishou.mp3")
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        PlayByName(CurDir() & "\waixingrenxiao.mp3")
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        PlayByName(CurDir() & "\waixingrentalk.mp3")
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        PlayByName(CurDir() & "\waixingrenjian.mp3")
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        PlayByName(CurDir() & "\eryu.mp3")
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        PlayByName(CurDir() & "\readygo.mp3")
    End Sub

    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        PlayByName(CurDir() & "\childsmile.mp3")
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        PlayByName(CurDir() & "\lanyangyang.mp3")
    End Sub

    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        PlayByName(CurDir() & "\zhengzha.mp3")
    End Sub

    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        PlayByName(CurDir() & "\heycomeon.mp3")
    End Sub

    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        PlayByName(CurDir() & "\sayok.mp3")
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        PlayByName(CurDir() & "\leiguangquan.mp3")
    End Sub

    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        PlayByName(CurDir() & "\shenglilaugh.mp3")
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        PlayByName(CurDir() & "\tiandiquanhuang.mp3")
    End Sub

    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        PlayByName(CurDir() & "\animaleat.mp3")
    End Sub

    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        PlayByName(CurDir() & "\circlezuzhou.mp3")
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        PlayByName(CurDir() & "\lastdmxy.mp3")
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        PlayByName(CurDir() & "\manhen.mp3")
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        PlayByName(CurDir() & "\shukou.mp3")
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        PlayByName(CurDir() & "\chouqi.mp3")
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        PlayByName(CurDir() & "\duorenxiao.mp3")
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        PlayByName(CurDir() & "\babychao.mp3")
    End Sub


    '------------------------------5组音效菜单文件名称----------------------------------
    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        ' Group 5 opens with Button144 and counts down to Button139, then runs Button150 to
        ' Button145 and Button156 downward. Each handler still names its own file.
        PlayByName(CurDir() & "\jiangnanstyle.mp3")

    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        PlayByName(CurDir() & "\rocktitle.mp3")
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        PlayByName(CurDir() & "\keyboardmusic.mp3")
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        PlayByName(CurDir() & "\jiazigu.mp3")
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        PlayByName(CurDir() & "\funjump.mp3")
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        PlayByName(CurDir() & "\dglh.mp3")
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        PlayByName(CurDir() & "\guitar.mp3")
    End Sub

    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        PlayByName(CurDir() & "\crazydance.mp3")
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        PlayByName(CurDir() & "\lekelinbaqin.mp3")
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        PlayByName(CurDir() & "\premusic.mp3")
    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        PlayByName(CurDir() & "\blues.mp3")
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        PlayByName(CurDir() & "\space.mp3")
    End Sub

    Private Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        PlayByName(CurDir() & "\huoying.mp3")
    End Sub

    Private Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        PlayByName(CurDir() & "\peienout.mp3")
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        PlayByName(CurDir() & "\dushen.mp3")
    End Sub


    Private Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        ' These three slots hand .wav paths to PlayByName, so the playback call is not limited to
        ' mp3 names. Only the custom-slot dialogs below restrict choices to mp3.
        PlayByName(CurDir() & "\jita1.wav")
    End Sub

    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        PlayByName(CurDir() & "\jita2.wav")
    End Sub

    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        PlayByName(CurDir() & "\jita3.wav")
    End Sub


    '------------------------------6组音效菜单文件名称----------------------------------
    Private Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        ' Group 6 counts down from Button162 to Button157, one fixed file each.
        PlayByName(CurDir() & "\dianguitar.mp3")
    End Sub

    Private Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        PlayByName(CurDir() & "\leadyinxiao.mp3")
    End Sub

    Private Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        PlayByName(CurDir() & "\bianxing.mp3")
    End Sub

    Private Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click
        PlayByName(CurDir() & "\jinxiang.mp3")
    End Sub

    Private Sub Button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button158.Click
        PlayByName(CurDir() & "\springfestival.mp3")
    End Sub

    Private Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        PlayByName(CurDir() & "\worldmovie.mp3")
    End Sub


    '------------------------------7组音效菜单文件名称----------------------------------
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        ' Group 7 lists Button107 down to Button103, then Button114 down to Button110. Button109
        ' is handled separately further down.
        PlayByName(CurDir() & "\ctfw1.mp3")
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        PlayByName(CurDir() & "\lzw1.mp3")
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        PlayByName(CurDir() & "\dqyy.mp3")
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        PlayByName(CurDir() & "\xixiangfeng.mp3")
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        PlayByName(CurDir() & "\lanseduonaohe.mp3")
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        PlayByName(CurDir() & "\tuziwu.mp3")
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        PlayByName(CurDir() & "\babyeonemoretime.mp3")
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        ' This file is also played by Button109, so replacing it in the current directory changes
        ' what both buttons play.
        PlayByName(CurDir() & "\smoothcriminal.mp3")
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        PlayByName(CurDir() & "\Ben.mp3")
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        PlayByName(CurDir() & "\thisisit.mp3")
    End Sub

    '------------------------------8组音效菜单文件名称----------------------------------
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ' Group 8 runs upward from Button82 to Button90.
        PlayByName(CurDir() & "\sec.mp3")
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        PlayByName(CurDir() & "\fun1.mp3")
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        PlayByName(CurDir() & "\fun2.mp3")
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        PlayByName(CurDir() & "\fun3.mp3")
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        PlayByName(CurDir() & "\cheer.mp3")
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        PlayByName(CurDir() & "\ghost.mp3")
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        PlayByName(CurDir() & "\warmzs.mp3")
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        PlayByName(CurDir() & "\peoplelaugh.mp3")
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        PlayByName(CurDir() & "\rock1.mp3")
    End Sub


    '------------------------------9组音效菜单文件名称----------------------------------
    Private Sub Button171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button171.Click
        ' Group 9 counts down from Button171 to Button163, one fixed file per handler.
        PlayByName(CurDir() & "\jinzhang.mp3")
    End Sub

    Private Sub Button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button170.Click
        PlayByName(CurDir() & "\wuya.mp3")
    End Sub

    Private Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        PlayByName(CurDir() & "\wawa.mp3")
    End Sub

    Private Sub Button168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button168.Click
        PlayByName(CurDir() & "\supermali.mp3")
    End Sub

    Private Sub Button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button167.Click
        PlayByName(CurDir() & "\yingerxiao.mp3")
    End Sub

    Private Sub Button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button166.Click
        PlayByName(CurDir() & "\yingerku.mp3")
    End Sub

    Private Sub Button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button165.Click
        PlayByName(CurDir() & "\beathe.mp3")
    End Sub

    Private Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        PlayByName(CurDir() & "\saoshe.mp3")
    End Sub

    Private Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        PlayByName(CurDir() & "\shuaimen.mp3")
    End Sub

    '------------------------------10组音效菜单文件名称----------------------------------

    Private Sub Button172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button182.Click, Button181.Click, Button180.Click, Button179.Click, Button178.Click, Button177.Click, Button194.Click, Button193.Click, Button192.Click, Button191.Click, Button190.Click, Button189.Click, Button188.Click, Button187.Click, Button186.Click, Button185.Click, Button184.Click, Button183.Click, Button176.Click, Button175.Click, Button174.Click, Button173.Click, Button172.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, Button41.Click, Button42.Click, Button58.Click, Button59.Click, Button60.Click
        ' Shared left-click handler for every custom slot in its Handles list: Button172 through
        ' Button194, Button33 through Button42, and Button58 through Button60. The slot's file
        ' name is derived from the control name, so adding a slot only needs a Button named this
        ' way and an entry in the Handles list.
        Dim strFileName As String
        ' sender is typed Object, so .name is resolved by late binding at run time rather than
        ' checked when the code is compiled.
        strFileName = sender.name
        ' Mid is one-based, so starting at 7 drops the six-character prefix: "Button172" gives
        ' "172" and "Button33" gives "33". The bare number becomes the file name.
        strFileName = Mid(strFileName, 7)
        ' For a click on Button58 this yields <current directory>\58.mp3. The right-click handlers
        ' build the same string, which is how a file they copy is later found here.
        strFileName = CurDir() & "\" & strFileName & ".mp3"
        ' An existing slot file is played. A missing one opens the picker instead, and the click
        ' that fills the slot plays nothing; the next left click finds the copy and plays it.
        If (Not File.Exists(strFileName)) Then      '如果文件不存在
            With OpenFile1
                ' Set validate names and check file exists to true
                .CheckFileExists = True
                ' With both checks on, the dialog returns OK only for a path that exists, so
                ' FileCopy is always given a real source file.
                .CheckPathExists = True
                ' Set the file type categories and initial directory
                .Filter = "mp3 files (*.mp3)|*.mp3"          'mp3文件(*.mp3)|*.mp3
                ' FilterIndex is one-based, so 1 selects the single mp3 entry of the filter
                ' string.
                .FilterIndex = 1
                ' The dialog opens in the folder that receives the copies, so slot files already
                ' there can be seen while choosing.
                .InitialDirectory = CurDir()
                ' RestoreDirectory puts the process current directory back after the dialog, so a
                ' file picked from another folder does not move the CurDir() every path is built on.
                .RestoreDirectory = True

                ' Call ShowDialog.   

                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' The chosen file is copied, not referenced, so the slot keeps working if the
                    ' original is later moved. Cancelling copies nothing, and the slot stays empty
                    ' for the next click.
                    FileCopy(.FileName, strFileName)        '原来的文件.FileName,当前文件夹名
                End If
            End With

        Else
            ' Reached only when the slot file already exists at the moment of the click.
            PlayByName(strFileName)
        End If
    End Sub

    ''' <summary>
    ''' Runs on any mouse-button release over a custom slot but acts only for the right button, so a
    ''' slot that already has a file can be given a different one. A left release falls through, and
    ''' that click is handled by Button172_Click. Button58 to Button60 are not listed here; their
    ''' right click goes through Button58_MouseUp.
    ''' </summary>
    Private Sub Button172_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
       Button173.MouseUp, Button174.MouseUp, Button175.MouseUp, Button176.MouseUp, Button177.MouseUp, Button178.MouseUp, Button179.MouseUp, Button180.MouseUp, Button181.MouseUp, Button182.MouseUp, Button183.MouseUp, Button184.MouseUp, Button185.MouseUp, Button186.MouseUp, Button187.MouseUp, Button188.MouseUp, Button189.MouseUp, Button190.MouseUp, Button191.MouseUp, Button192.MouseUp, Button193.MouseUp, Button194.MouseUp, Button172.MouseUp, Button33.MouseUp, Button34.MouseUp, Button35.MouseUp, Button36.MouseUp, Button37.MouseUp, Button38.MouseUp, Button39.MouseUp, Button40.MouseUp, Button41.MouseUp, Button42.MouseUp

        ' Uses the same Mid(…, 7) cut as the Click handler, in one expression: "Button180" becomes
        ' <current directory>\180.mp3. If the two derivations ever differ, a right click would
        ' fill a file the left click never looks for. The path is built on every release, left or
        ' right.
        Dim strFileName As String = CurDir() & "\" & Mid(sender.name, 7) & ".mp3"
        If (e.Button = MouseButtons.Right) Then
            '强制用户重新选择文件
            With OpenFile1
                ' Set validate names and check file exists to true
                .CheckFileExists = True
                ' The dialog settings are assigned again on each use because OpenFile1 is one
                ' dialog shared by all the custom-slot handlers, and this handler does not depend
                ' on what another handler last set.
                .CheckPathExists = True
                ' Set the file type categories and initial directory
                .Filter = "mp3 files (*.mp3)|*.mp3"          'mp3文件(*.mp3)|*.mp3
                ' As in the Click handler, the single filter entry is index 1.
                .FilterIndex = 1
                .InitialDirectory = CurDir()
                ' Keeps the current directory unchanged after browsing. The slot path is already
                ' fixed, but later CurDir() calls depend on this.
                .RestoreDirectory = True
                ' Call ShowDialog.   
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Unlike the Click handler, this branch does not check whether a slot file
                    ' already exists; it copies the chosen file to the slot path in either case.
                    FileCopy(.FileName, strFileName)        '原来的文件.FileName,当前文件夹名
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Same fill-or-play logic as Button172_Click for the single SelfDefine1 control, but the name
    ''' is cut at position 2 instead of 7. Its file therefore does not follow the bare-number scheme
    ''' of the other slots.
    ''' </summary>
    Private Sub SelfDefine1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelfDefine1.Click

        Dim strFileName As String
        strFileName = sender.name
        ' Mid from 2 drops only the first character: "SelfDefine1" becomes "elfDefine1", so this
        ' slot's file is <current directory>\elfDefine1.mp3.
        strFileName = Mid(strFileName, 2)
        strFileName = CurDir() & "\" & strFileName & ".mp3"
        ' A missing file opens the picker; an existing one is played.
        If (Not File.Exists(strFileName)) Then      '如果文件不存在
            With OpenFile1
                ' Set validate names and check file exists to true
                .CheckFileExists = True
                ' The same dialog settings as the other slots, so OK is returned only for an
                ' existing mp3.
                .CheckPathExists = True
                ' Set the file type categories and initial directory
                .Filter = "mp3 files (*.mp3)|*.mp3"          'mp3文件(*.mp3)|*.mp3
                .FilterIndex = 1
                .InitialDirectory = CurDir()
                ' The current directory is put back after browsing, and both this path and the
                ' fixed-sound paths rely on it.
                .RestoreDirectory = True

                ' Call ShowDialog.   

                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Copies the chosen file to the elfDefine1.mp3 path. Nothing plays on this
                    ' click.
                    FileCopy(.FileName, strFileName)        '原来的文件.FileName,当前文件夹名
                End If
            End With

        Else
            ' Plays the slot file when it was already present at click time.
            PlayByName(strFileName)
        End If
    End Sub
    ''' <summary>
    ''' Right-button release on SelfDefine1 forces a new choice for this slot. Any other button's
    ''' release does nothing.
    ''' </summary>
    Private Sub SelfDefine1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelfDefine1.MouseUp

        ' Must keep the same Mid(…, 2) cut as SelfDefine1_Click so that the file written here is
        ' the one the left click plays.
        Dim strFileName As String = CurDir() & "\" & Mid(sender.name, 2) & ".mp3"
        If (e.Button = MouseButtons.Right) Then
            '强制用户重新选择文件
            With OpenFile1
                ' Set validate names and check file exists to true
                .CheckFileExists = True
                ' Settings are assigned again because OpenFile1 is shared with the other slot
                ' handlers.
                .CheckPathExists = True
                ' Set the file type categories and initial directory
                .Filter = "mp3 files (*.mp3)|*.mp3"          'mp3文件(*.mp3)|*.mp3
                .FilterIndex = 1
                .InitialDirectory = CurDir()
                ' Leaves the current directory as it was before the dialog.
                .RestoreDirectory = True
                ' Call ShowDialog.   
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Writes to the slot path whether or not a file was already there.
                    FileCopy(.FileName, strFileName)        '原来的文件.FileName,当前文件夹名
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached to a link's event by other means. It
    ''' hands one fixed address to OpenURL.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        OpenURL("http://www.sound-portal.example")
    End Sub


    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        ' Plays the same file as Button112, so both buttons change together when that file is
        ' replaced.
        PlayByName(CurDir() & "\smoothcriminal.mp3")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Also has no Handles clause. It passes another fixed address to OpenURL.
        OpenURL("http://www.karaoke-hub.example")
    End Sub
    ''' <summary>
    ''' A right-click on Button58, Button59 or Button60 opens the same dialog as the other custom
    ''' buttons. The target name is taken from the button name, as in Button172_MouseUp.
    ''' </summary>
    Private Sub Button58_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button58.MouseUp, Button59.MouseUp, Button60.MouseUp
        ' The same derivation as Button172_MouseUp: "Button59" becomes <current directory>\59.mp3.
        ' That is exactly the path Button172_Click plays for a left click on Button59, which keeps
        ' the two handlers pointing at one file.
        Dim strFileName As String = CurDir() & "\" & Mid(sender.name, 7) & ".mp3"
        If (e.Button = MouseButtons.Right) Then
            '强制用户重新选择文件
            With OpenFile1
                ' Set validate names and check file exists to true
                .CheckFileExists = True
                ' The existence checks ensure that an OK result names a real file to copy.
                .CheckPathExists = True
                ' Set the file type categories and initial directory
                .Filter = "mp3 files (*.mp3)|*.mp3"          'mp3文件(*.mp3)|*.mp3
                .FilterIndex = 1
                .InitialDirectory = CurDir()
                ' The current directory is restored after browsing so that every later
                ' CurDir()-based path stays put.
                .RestoreDirectory = True
                ' Call ShowDialog.   
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' Copies the chosen file to the slot path whether or not one is already there.
                    ' The next left click on that button plays it.
                    FileCopy(.FileName, strFileName)        '原来的文件.FileName,当前文件夹名
                End If
            End With
        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Also has no Handles clause, and it passes a fixed address to OpenURL.
        OpenURL("http://homepage.free-sites.example")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Plays the same file as Button116, so replacing that file affects both buttons.
        PlayByName(CurDir() & "\duorenxiao.mp3")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PlayByName(CurDir() & "\fangpi.mp3")
    End Sub

    Private Sub Button195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button195.Click
        ' The net series maps in three runs. Button195 to Button201 play net1 to net7 in rising
        ' order. Button208 down to Button202 play net8 to net14, and Button215 down to Button210
        ' play net15 to net20. A button's number alone therefore does not give its file index.
        PlayByName(CurDir() & "\net1.mp3")
    End Sub

    Private Sub Button196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button196.Click
        PlayByName(CurDir() & "\net2.mp3")
    End Sub

    Private Sub Button197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button197.Click
        PlayByName(CurDir() & "\net3.mp3")
    End Sub

    Private Sub Button198_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button198.Click
        PlayByName(CurDir() & "\net4.mp3")
    End Sub

    Private Sub Button199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button199.Click
        PlayByName(CurDir() & "\net5.mp3")
    End Sub

    Private Sub Button200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button200.Click
        PlayByName(CurDir() & "\net6.mp3")
    End Sub

    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        PlayByName(CurDir() & "\net7.mp3")
    End Sub

    Private Sub Button208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button208.Click
        ' First button of the second run: Button208 plays net8, while Button202, the last of that
        ' run, plays net14.
        PlayByName(CurDir() & "\net8.mp3")
    End Sub

    Private Sub Button207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button207.Click
        PlayByName(CurDir() & "\net9.mp3")
    End Sub

    Private Sub Button206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button206.Click
        PlayByName(CurDir() & "\net10.mp3")
    End Sub

    Private Sub Button205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button205.Click
        PlayByName(CurDir() & "\net11.mp3")
    End Sub

    Private Sub Button204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button204.Click
        PlayByName(CurDir() & "\net12.mp3")
    End Sub

    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        PlayByName(CurDir() & "\net13.mp3")
    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        PlayByName(CurDir() & "\net14.mp3")
    End Sub

    Private Sub Button215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button215.Click
        ' First button of the third run. From here the index rises as the button number falls:
        ' Button215 plays net15 and Button210 plays net20.
        PlayByName(CurDir() & "\net15.mp3")
    End Sub

    Private Sub Button214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button214.Click
        PlayByName(CurDir() & "\net16.mp3")
    End Sub

    Private Sub Button213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button213.Click
        PlayByName(CurDir() & "\net17.mp3")
    End Sub

    Private Sub Button212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button212.Click
        PlayByName(CurDir() & "\net18.mp3")
    End Sub

    Private Sub Button211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button211.Click
        PlayByName(CurDir() & "\net19.mp3")
    End Sub

    Private Sub Button210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button210.Click
        ' Last entry of the net series. Like every fixed button, it depends on that file being
        ' present in the current directory when clicked.
        PlayByName(CurDir() & "\net20.mp3")
    End Sub

End Class
