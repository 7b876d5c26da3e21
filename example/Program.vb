''' <summary>
''' Writes one console line per card picture, giving its label and its pixel width and height, by
''' passing each of sixteen bitmap resources with a matching label to Show in a fixed order.
''' </summary>
Module Program
    Sub Main()
        Show("_10_sp", My.Resources._10_sp)
        Show("_2_sp", My.Resources._2_sp)
        Show("_3_sp", My.Resources._3_sp)
        Show("_4_sp", My.Resources._4_sp)
        Show("_5_sp", My.Resources._5_sp)
        Show("_6_sp", My.Resources._6_sp)
        Show("_7_sp", My.Resources._7_sp)
        Show("_8_sp", My.Resources._8_sp)
        Show("_9_sp", My.Resources._9_sp)
        Show("a_sp", My.Resources.a_sp)
        Show("j_sp", My.Resources.j_sp)
        Show("k_sp", My.Resources.k_sp)
        Show("q_sp", My.Resources.q_sp)
        Show("tr_j1", My.Resources.tr_j1)
        Show("tr_j2", My.Resources.tr_j2)
        Show("tr_r3", My.Resources.tr_r3)
    End Sub

    Sub Show(name As String, card As System.Drawing.Bitmap)
        ' Each line is the label, a colon, then width x height, for example "_2_sp: 71x96".
        Console.WriteLine("{0}: {1}x{2}", name, card.Width, card.Height)
    End Sub
End Module
