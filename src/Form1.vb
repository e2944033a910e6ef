Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' IsNumeric rejects an empty box as well as non-numeric text, so a blank RPM never reaches
        ' the multiplications below. Only the RPM box is checked here. The reference boxes are
        ' converted later without a check.
        If IsNumeric(TextBox1.Text) = False Then
            ' The handler exits before writing any table, so every result box keeps the values
            ' from the last successful run.
            TextBox1.Text = ""
            MessageBox.Show("Enter numeric value e.g. 14000", "Enter RPM value", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            ' Leaving here keeps the string-to-Double conversions below from throwing on the RPM
            ' text.
            Exit Sub
        End If
        'HARDWOOD Single Flute
        TextBox4.Text = TextBox1.Text
        ' Val reads the reference value with its "." decimal point whatever the regional settings,
        ' VB converts the RPM text to Double before multiplying, and the product is written back
        ' as text. Example: a reference value of 0.05 at 14000 RPM gives 700.
        TextBox17.Text = Val(TextBox13.Text) * TextBox1.Text
        ' Reference boxes are not numbered in step with the result boxes. Each result is tied to
        ' its source only by its own line, so keep these pairings when rearranging the table.
        TextBox18.Text = Val(TextBox58.Text) * TextBox1.Text
        TextBox22.Text = Val(TextBox16.Text) * TextBox1.Text
        TextBox21.Text = Val(TextBox15.Text) * TextBox1.Text
        TextBox25.Text = Val(TextBox62.Text) * TextBox1.Text
        TextBox24.Text = Val(TextBox61.Text) * TextBox1.Text
        TextBox28.Text = Val(TextBox65.Text) * TextBox1.Text
        TextBox27.Text = Val(TextBox64.Text) * TextBox1.Text
        'HARDWOOD Two Flute
        TextBox53.Text = TextBox1.Text
        ' The two-flute rows read back the one-flute results written above instead of multiplying
        ' the reference box again, so this block must run after the one-flute block. Example: 700
        ' doubles to 1400.
        TextBox40.Text = TextBox17.Text * 2
        ' The doubled value is parsed from the text form of the product, so it carries whatever
        ' rounding that text form has.
        TextBox39.Text = TextBox18.Text * 2
        TextBox37.Text = TextBox22.Text * 2
        TextBox36.Text = TextBox21.Text * 2
        TextBox34.Text = TextBox25.Text * 2
        TextBox33.Text = TextBox24.Text * 2
        TextBox31.Text = TextBox28.Text * 2
        TextBox30.Text = TextBox27.Text * 2
        'HARDWOOD Three Flute
        TextBox89.Text = TextBox1.Text
        ' Same dependency as the two-flute block: 700 triples to 2100. Each row reads the same
        ' one-flute box as its two-flute counterpart, in the same order.
        TextBox108.Text = TextBox17.Text * 3
        TextBox106.Text = TextBox18.Text * 3
        TextBox102.Text = TextBox22.Text * 3
        TextBox100.Text = TextBox21.Text * 3
        TextBox96.Text = TextBox25.Text * 3
        TextBox94.Text = TextBox24.Text * 3
        TextBox90.Text = TextBox28.Text * 3
        TextBox88.Text = TextBox27.Text * 3
        'SOFTWOOD / PLWOOD Single Flute
        TextBox118.Text = TextBox1.Text
        ' Every table below repeats this pattern. Eight reference values are multiplied by RPM,
        ' then the two- and three-flute rows are derived from those products. A change to the rule
        ' has to be made in each block separately.
        TextBox121.Text = Val(TextBox179.Text) * TextBox1.Text
        TextBox125.Text = Val(TextBox175.Text) * TextBox1.Text
        TextBox133.Text = Val(TextBox155.Text) * TextBox1.Text
        TextBox137.Text = Val(TextBox151.Text) * TextBox1.Text
        TextBox132.Text = Val(TextBox145.Text) * TextBox1.Text
        TextBox128.Text = Val(TextBox127.Text) * TextBox1.Text
        TextBox120.Text = Val(TextBox119.Text) * TextBox1.Text
        TextBox116.Text = Val(TextBox117.Text) * TextBox1.Text
        'SOFTWOOD / PLWOOD Two Flute
        TextBox146.Text = TextBox118.Text
        ' This reads TextBox121 and the other one-flute results from the block above, not
        ' TextBox179 and its neighbours, so it depends on that block having run earlier in this
        ' call.
        TextBox149.Text = TextBox121.Text * 2
        TextBox153.Text = TextBox125.Text * 2
        TextBox161.Text = TextBox133.Text * 2
        TextBox165.Text = TextBox137.Text * 2
        TextBox160.Text = TextBox132.Text * 2
        TextBox156.Text = TextBox128.Text * 2
        TextBox148.Text = TextBox120.Text * 2
        TextBox144.Text = TextBox116.Text * 2
        'SOFTWOOD / PLWOOD Three Flute
        TextBox174.Text = TextBox118.Text
        ' Tripled from the same one-flute results as the two-flute rows above, not from the
        ' two-flute rows.
        TextBox177.Text = TextBox121.Text * 3
        TextBox181.Text = TextBox125.Text * 3
        TextBox189.Text = TextBox133.Text * 3
        TextBox193.Text = TextBox137.Text * 3
        TextBox188.Text = TextBox132.Text * 3
        TextBox184.Text = TextBox128.Text * 3
        TextBox176.Text = TextBox120.Text * 3
        TextBox172.Text = TextBox116.Text * 3
        'MDF / PARTICLE BOARD Single Flute
        TextBox202.Text = TextBox1.Text
        TextBox205.Text = Val(TextBox431.Text) * TextBox1.Text
        TextBox209.Text = Val(TextBox427.Text) * TextBox1.Text
        TextBox217.Text = Val(TextBox407.Text) * TextBox1.Text
        TextBox221.Text = Val(TextBox403.Text) * TextBox1.Text
        TextBox216.Text = Val(TextBox397.Text) * TextBox1.Text
        TextBox212.Text = Val(TextBox379.Text) * TextBox1.Text
        TextBox204.Text = Val(TextBox371.Text) * TextBox1.Text
        TextBox200.Text = Val(TextBox369.Text) * TextBox1.Text
        'MDF / PARTICLE BOARD Two Flute
        TextBox230.Text = TextBox1.Text
        TextBox233.Text = TextBox205.Text * 2
        TextBox237.Text = TextBox209.Text * 2
        TextBox245.Text = TextBox217.Text * 2
        TextBox249.Text = TextBox221.Text * 2
        TextBox244.Text = TextBox216.Text * 2
        TextBox240.Text = TextBox212.Text * 2
        TextBox232.Text = TextBox204.Text * 2
        TextBox228.Text = TextBox200.Text * 2
        'MDF / PARTICLE BOARD Three Flute
        TextBox258.Text = TextBox1.Text
        TextBox261.Text = TextBox205.Text * 3
        TextBox265.Text = TextBox209.Text * 3
        TextBox273.Text = TextBox217.Text * 3
        TextBox277.Text = TextBox221.Text * 3
        TextBox272.Text = TextBox216.Text * 3
        TextBox268.Text = TextBox212.Text * 3
        TextBox260.Text = TextBox204.Text * 3
        TextBox256.Text = TextBox200.Text * 3
        'HARD PLASTIC Single Flute
        TextBox286.Text = TextBox1.Text
        TextBox289.Text = Val(TextBox683.Text) * TextBox1.Text
        TextBox293.Text = Val(TextBox679.Text) * TextBox1.Text
        TextBox301.Text = Val(TextBox659.Text) * TextBox1.Text
        TextBox305.Text = Val(TextBox655.Text) * TextBox1.Text
        TextBox300.Text = Val(TextBox649.Text) * TextBox1.Text
        TextBox296.Text = Val(TextBox631.Text) * TextBox1.Text
        TextBox288.Text = Val(TextBox623.Text) * TextBox1.Text
        TextBox284.Text = Val(TextBox621.Text) * TextBox1.Text
        'HARD PLASTIC Two Flute
        TextBox314.Text = TextBox1.Text
        TextBox317.Text = TextBox289.Text * 2
        TextBox321.Text = TextBox293.Text * 2
        TextBox329.Text = TextBox301.Text * 2
        TextBox333.Text = TextBox305.Text * 2
        TextBox328.Text = TextBox300.Text * 2
        TextBox324.Text = TextBox296.Text * 2
        TextBox316.Text = TextBox288.Text * 2
        TextBox312.Text = TextBox284.Text * 2
        'HARD PLASTIC Three Flute
        TextBox342.Text = TextBox1.Text
        TextBox345.Text = TextBox289.Text * 3
        TextBox349.Text = TextBox293.Text * 3
        TextBox357.Text = TextBox301.Text * 3
        TextBox361.Text = TextBox305.Text * 3
        TextBox356.Text = TextBox300.Text * 3
        TextBox352.Text = TextBox296.Text * 3
        TextBox344.Text = TextBox288.Text * 3
        TextBox340.Text = TextBox284.Text * 3
        'SOFT PLASTIC Single Flute
        TextBox370.Text = TextBox1.Text
        TextBox373.Text = Val(TextBox878.Text) * TextBox1.Text
        TextBox377.Text = Val(TextBox877.Text) * TextBox1.Text
        TextBox385.Text = Val(TextBox875.Text) * TextBox1.Text
        TextBox389.Text = Val(TextBox874.Text) * TextBox1.Text
        TextBox384.Text = Val(TextBox872.Text) * TextBox1.Text
        TextBox380.Text = Val(TextBox871.Text) * TextBox1.Text
        TextBox372.Text = Val(TextBox869.Text) * TextBox1.Text
        TextBox368.Text = Val(TextBox868.Text) * TextBox1.Text
        'SOFT PLASTIC Two Flute
        TextBox398.Text = TextBox1.Text
        TextBox401.Text = TextBox373.Text * 2
        TextBox405.Text = TextBox377.Text * 2
        TextBox413.Text = TextBox385.Text * 2
        TextBox417.Text = TextBox389.Text * 2
        TextBox412.Text = TextBox384.Text * 2
        TextBox408.Text = TextBox380.Text * 2
        TextBox400.Text = TextBox372.Text * 2
        TextBox396.Text = TextBox368.Text * 2
        'SOFT PLASTIC Three Flute
        TextBox426.Text = TextBox1.Text
        TextBox429.Text = TextBox373.Text * 3
        TextBox433.Text = TextBox377.Text * 3
        TextBox441.Text = TextBox385.Text * 3
        TextBox445.Text = TextBox389.Text * 3
        TextBox440.Text = TextBox384.Text * 3
        TextBox436.Text = TextBox380.Text * 3
        TextBox428.Text = TextBox372.Text * 3
        TextBox424.Text = TextBox368.Text * 3
        'SOLID SURFACE Single Flute
        TextBox454.Text = TextBox1.Text
        ' Its source boxes run 914, 913, 911, 910, 908, 907, 905, 904, skipping every third number,
        ' and that pattern is kept in each of these later tables.
        TextBox457.Text = Val(TextBox914.Text) * TextBox1.Text
        TextBox461.Text = Val(TextBox913.Text) * TextBox1.Text
        TextBox469.Text = Val(TextBox911.Text) * TextBox1.Text
        TextBox473.Text = Val(TextBox910.Text) * TextBox1.Text
        TextBox468.Text = Val(TextBox908.Text) * TextBox1.Text
        TextBox464.Text = Val(TextBox907.Text) * TextBox1.Text
        TextBox456.Text = Val(TextBox905.Text) * TextBox1.Text
        TextBox452.Text = Val(TextBox904.Text) * TextBox1.Text
        'SOLID SURFACE Two Flute
        TextBox482.Text = TextBox1.Text
        TextBox485.Text = TextBox457.Text * 2
        TextBox489.Text = TextBox461.Text * 2
        TextBox497.Text = TextBox469.Text * 2
        TextBox501.Text = TextBox473.Text * 2
        TextBox496.Text = TextBox468.Text * 2
        TextBox492.Text = TextBox464.Text * 2
        TextBox484.Text = TextBox456.Text * 2
        TextBox480.Text = TextBox452.Text * 2
        'SOLID SURFACE Three Flute
        TextBox510.Text = TextBox1.Text
        TextBox513.Text = TextBox457.Text * 3
        TextBox517.Text = TextBox461.Text * 3
        TextBox525.Text = TextBox469.Text * 3
        TextBox529.Text = TextBox473.Text * 3
        TextBox524.Text = TextBox468.Text * 3
        TextBox520.Text = TextBox464.Text * 3
        TextBox512.Text = TextBox456.Text * 3
        TextBox508.Text = TextBox452.Text * 3
        'ACRYLIC Single Flute
        TextBox538.Text = TextBox1.Text
        ' Sources here run from TextBox950 downward. The output boxes are distinct from the
        ' earlier tables, so blocks can be reordered only together with their two- and three-flute
        ' followers.
        TextBox541.Text = Val(TextBox950.Text) * TextBox1.Text
        TextBox545.Text = Val(TextBox949.Text) * TextBox1.Text
        TextBox553.Text = Val(TextBox947.Text) * TextBox1.Text
        TextBox557.Text = Val(TextBox946.Text) * TextBox1.Text
        TextBox552.Text = Val(TextBox944.Text) * TextBox1.Text
        TextBox548.Text = Val(TextBox943.Text) * TextBox1.Text
        TextBox540.Text = Val(TextBox941.Text) * TextBox1.Text
        TextBox536.Text = Val(TextBox940.Text) * TextBox1.Text
        'ACRYLIC Two Flute
        TextBox566.Text = TextBox1.Text
        TextBox569.Text = TextBox541.Text * 2
        TextBox573.Text = TextBox545.Text * 2
        TextBox581.Text = TextBox553.Text * 2
        TextBox585.Text = TextBox557.Text * 2
        TextBox580.Text = TextBox552.Text * 2
        TextBox576.Text = TextBox548.Text * 2
        TextBox568.Text = TextBox540.Text * 2
        TextBox564.Text = TextBox536.Text * 2
        'ACRYLIC Three Flute
        TextBox594.Text = TextBox1.Text
        TextBox597.Text = TextBox541.Text * 3
        TextBox601.Text = TextBox545.Text * 3
        TextBox609.Text = TextBox553.Text * 3
        TextBox613.Text = TextBox557.Text * 3
        TextBox608.Text = TextBox552.Text * 3
        TextBox604.Text = TextBox548.Text * 3
        TextBox596.Text = TextBox540.Text * 3
        TextBox592.Text = TextBox536.Text * 3
        'ALUMINUM Single Flute
        TextBox622.Text = TextBox1.Text
        TextBox625.Text = Val(TextBox986.Text) * TextBox1.Text
        TextBox629.Text = Val(TextBox985.Text) * TextBox1.Text
        TextBox637.Text = Val(TextBox983.Text) * TextBox1.Text
        TextBox641.Text = Val(TextBox982.Text) * TextBox1.Text
        TextBox636.Text = Val(TextBox980.Text) * TextBox1.Text
        TextBox632.Text = Val(TextBox979.Text) * TextBox1.Text
        TextBox624.Text = Val(TextBox977.Text) * TextBox1.Text
        TextBox620.Text = Val(TextBox976.Text) * TextBox1.Text
        'ALUMINUM Two Flute
        TextBox650.Text = TextBox1.Text
        TextBox653.Text = TextBox625.Text * 2
        TextBox657.Text = TextBox629.Text * 2
        TextBox665.Text = TextBox637.Text * 2
        TextBox669.Text = TextBox641.Text * 2
        TextBox664.Text = TextBox636.Text * 2
        TextBox660.Text = TextBox632.Text * 2
        TextBox652.Text = TextBox624.Text * 2
        TextBox648.Text = TextBox620.Text * 2
        'ALUMINUM Three Flute
        TextBox678.Text = TextBox1.Text
        TextBox681.Text = TextBox625.Text * 3
        TextBox685.Text = TextBox629.Text * 3
        TextBox693.Text = TextBox637.Text * 3
        TextBox697.Text = TextBox641.Text * 3
        TextBox692.Text = TextBox636.Text * 3
        TextBox688.Text = TextBox632.Text * 3
        TextBox680.Text = TextBox624.Text * 3
        TextBox676.Text = TextBox620.Text * 3
        'HIGH PRESSURE LAMINATE Single Flute
        TextBox706.Text = TextBox1.Text
        TextBox709.Text = Val(TextBox1022.Text) * TextBox1.Text
        TextBox713.Text = Val(TextBox1021.Text) * TextBox1.Text
        TextBox721.Text = Val(TextBox1019.Text) * TextBox1.Text
        TextBox725.Text = Val(TextBox1018.Text) * TextBox1.Text
        TextBox720.Text = Val(TextBox1016.Text) * TextBox1.Text
        TextBox716.Text = Val(TextBox1015.Text) * TextBox1.Text
        TextBox708.Text = Val(TextBox1013.Text) * TextBox1.Text
        TextBox704.Text = Val(TextBox1012.Text) * TextBox1.Text
        'HIGH PRESSURE LAMINATE Two Flute
        TextBox734.Text = TextBox1.Text
        TextBox737.Text = TextBox709.Text * 2
        TextBox741.Text = TextBox713.Text * 2
        TextBox749.Text = TextBox721.Text * 2
        TextBox753.Text = TextBox725.Text * 2
        TextBox748.Text = TextBox720.Text * 2
        TextBox744.Text = TextBox716.Text * 2
        TextBox736.Text = TextBox708.Text * 2
        TextBox732.Text = TextBox704.Text * 2
        'HIGH PRESSURE LAMINATE Three Flute
        TextBox762.Text = TextBox1.Text
        TextBox765.Text = TextBox709.Text * 3
        TextBox769.Text = TextBox713.Text * 3
        TextBox777.Text = TextBox721.Text * 3
        TextBox781.Text = TextBox725.Text * 3
        TextBox776.Text = TextBox720.Text * 3
        TextBox772.Text = TextBox716.Text * 3
        TextBox764.Text = TextBox708.Text * 3
        TextBox760.Text = TextBox704.Text * 3
        'PHENOLIC Single Flute
        TextBox790.Text = TextBox1.Text
        ' This is the last table. Its two- and three-flute rows below depend on these eight
        ' products in the same way as the earlier blocks.
        TextBox793.Text = Val(TextBox1058.Text) * TextBox1.Text
        TextBox797.Text = Val(TextBox1057.Text) * TextBox1.Text
        TextBox805.Text = Val(TextBox1055.Text) * TextBox1.Text
        TextBox809.Text = Val(TextBox1054.Text) * TextBox1.Text
        TextBox804.Text = Val(TextBox1052.Text) * TextBox1.Text
        TextBox800.Text = Val(TextBox1051.Text) * TextBox1.Text
        TextBox792.Text = Val(TextBox1049.Text) * TextBox1.Text
        TextBox788.Text = Val(TextBox1048.Text) * TextBox1.Text
        'PHENOLIC Two Flute
        TextBox818.Text = TextBox1.Text
        TextBox821.Text = TextBox793.Text * 2
        TextBox825.Text = TextBox797.Text * 2
        TextBox833.Text = TextBox805.Text * 2
        TextBox837.Text = TextBox809.Text * 2
        TextBox832.Text = TextBox804.Text * 2
        TextBox828.Text = TextBox800.Text * 2
        TextBox820.Text = TextBox792.Text * 2
        TextBox816.Text = TextBox788.Text * 2
        'PHENOLIC Three Flute
        TextBox846.Text = TextBox1.Text
        TextBox849.Text = TextBox793.Text * 3
        TextBox853.Text = TextBox797.Text * 3
        TextBox861.Text = TextBox805.Text * 3
        TextBox865.Text = TextBox809.Text * 3
        TextBox860.Text = TextBox804.Text * 3
        TextBox856.Text = TextBox800.Text * 3
        TextBox848.Text = TextBox792.Text * 3
        TextBox844.Text = TextBox788.Text * 3

    End Sub
End Class
