Option Explicit On

Imports System.IO 'Import the System.IO library so that params.xml file can be opened and written to
Imports System.Xml 'Import the xml library so that params.xml file can be opened and written to
Imports System.Xml.XPath 'Import the xml library so that params.xml file can be opened and written to
Imports Microsoft.VisualBasic.PowerPacks 'Import PowerPacks. This allows the line shape object to be used
Imports System.Math
Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        '
        'tbAVC6_aiScale3_PrimaryCal2x
        '
        tbAVC6_aiScale3_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        tbAVC6_aiScale3_PrimaryCal2x.Name = "tbAVC6_aiScale3_PrimaryCal2x"
        tbAVC6_aiScale3_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal2x.TabIndex = 146
        tbAVC6_aiScale3_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1y
        '
        tbAVC6_aiScale3_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        tbAVC6_aiScale3_PrimaryCal1y.Name = "tbAVC6_aiScale3_PrimaryCal1y"
        tbAVC6_aiScale3_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal1y.TabIndex = 145
        tbAVC6_aiScale3_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_PrimaryCal1x
        '
        tbAVC6_aiScale3_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        tbAVC6_aiScale3_PrimaryCal1x.Name = "tbAVC6_aiScale3_PrimaryCal1x"
        tbAVC6_aiScale3_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_PrimaryCal1x.TabIndex = 144
        tbAVC6_aiScale3_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_FullScaleInput
        '
        tbAVC6_aiScale3_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        tbAVC6_aiScale3_FullScaleInput.Name = "tbAVC6_aiScale3_FullScaleInput"
        tbAVC6_aiScale3_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_FullScaleInput.TabIndex = 143
        tbAVC6_aiScale3_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale3_SecondaryCal1x
        '
        tbAVC6_aiScale3_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        tbAVC6_aiScale3_SecondaryCal1x.Name = "tbAVC6_aiScale3_SecondaryCal1x"
        tbAVC6_aiScale3_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale3_SecondaryCal1x.TabIndex = 142
        tbAVC6_aiScale3_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label918
        '
        Label918.AutoSize = True
        Label918.Location = New System.Drawing.Point(75, 435)
        Label918.Name = "Label918"
        Label918.Size = New System.Drawing.Size(81, 13)
        Label918.TabIndex = 141
        Label918.Text = "Maximum Input:"
        '
        'Label919
        '
        Label919.AutoSize = True
        Label919.Location = New System.Drawing.Point(70, 19)
        Label919.Name = "Label919"
        Label919.Size = New System.Drawing.Size(83, 13)
        Label919.TabIndex = 127
        Label919.Text = "Full Scale Input:"
        '
        'Label920
        '
        Label920.AutoSize = True
        Label920.Location = New System.Drawing.Point(16, 71)
        Label920.Name = "Label920"
        Label920.Size = New System.Drawing.Size(137, 13)
        Label920.TabIndex = 128
        Label920.Text = "Primary Calibration Point 1x:"
        '
        'Label921
        '
        Label921.AutoSize = True
        Label921.Location = New System.Drawing.Point(75, 409)
        Label921.Name = "Label921"
        Label921.Size = New System.Drawing.Size(78, 13)
        Label921.TabIndex = 140
        Label921.Text = "Minimum Input:"
        '
        'Label922
        '
        Label922.AutoSize = True
        Label922.Location = New System.Drawing.Point(16, 97)
        Label922.Name = "Label922"
        Label922.Size = New System.Drawing.Size(137, 13)
        Label922.TabIndex = 129
        Label922.Text = "Primary Calibration Point 1y:"
        '
        'Label923
        '
        Label923.AutoSize = True
        Label923.Location = New System.Drawing.Point(19, 121)
        Label923.Name = "Label923"
        Label923.Size = New System.Drawing.Size(137, 13)
        Label923.TabIndex = 130
        Label923.Text = "Primary Calibration Point 2x:"
        '
        'Label924
        '
        Label924.AutoSize = True
        Label924.Location = New System.Drawing.Point(2, 383)
        Label924.Name = "Label924"
        Label924.Size = New System.Drawing.Size(154, 13)
        Label924.TabIndex = 139
        Label924.Text = "Secondary Calibration Point 2y:"
        '
        'Label925
        '
        Label925.AutoSize = True
        Label925.Location = New System.Drawing.Point(119, 175)
        Label925.Name = "Label925"
        Label925.Size = New System.Drawing.Size(34, 13)
        Label925.TabIndex = 131
        Label925.Text = "Type:"
        '
        'Label926
        '
        Label926.AutoSize = True
        Label926.Location = New System.Drawing.Point(59, 201)
        Label926.Name = "Label926"
        Label926.Size = New System.Drawing.Size(94, 13)
        Label926.TabIndex = 132
        Label926.Text = "Type Parameter 1:"
        '
        'Label927
        '
        Label927.AutoSize = True
        Label927.Location = New System.Drawing.Point(2, 357)
        Label927.Name = "Label927"
        Label927.Size = New System.Drawing.Size(154, 13)
        Label927.TabIndex = 138
        Label927.Text = "Secondary Calibration Point 2x:"
        '
        'Label928
        '
        Label928.AutoSize = True
        Label928.Location = New System.Drawing.Point(59, 227)
        Label928.Name = "Label928"
        Label928.Size = New System.Drawing.Size(94, 13)
        Label928.TabIndex = 133
        Label928.Text = "Type Parameter 2:"
        '
        'Label929
        '
        Label929.AutoSize = True
        Label929.Location = New System.Drawing.Point(59, 253)
        Label929.Name = "Label929"
        Label929.Size = New System.Drawing.Size(94, 13)
        Label929.TabIndex = 134
        Label929.Text = "Type Parameter 3:"
        '
        'Label930
        '
        Label930.AutoSize = True
        Label930.Location = New System.Drawing.Point(2, 331)
        Label930.Name = "Label930"
        Label930.Size = New System.Drawing.Size(154, 13)
        Label930.TabIndex = 137
        Label930.Text = "Secondary Calibration Point 1y:"
        '
        'Label931
        '
        Label931.AutoSize = True
        Label931.Location = New System.Drawing.Point(59, 279)
        Label931.Name = "Label931"
        Label931.Size = New System.Drawing.Size(94, 13)
        Label931.TabIndex = 135
        Label931.Text = "Type Parameter 4:"
        '
        'Label932
        '
        Label932.AutoSize = True
        Label932.Location = New System.Drawing.Point(2, 306)
        Label932.Name = "Label932"
        Label932.Size = New System.Drawing.Size(154, 13)
        Label932.TabIndex = 136
        Label932.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_aiScale4
        '
        tpAVC6_aiScale4.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_aiScale4.Controls.Add(Label933)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_Vref)
        tpAVC6_aiScale4.Controls.Add(Label934)
        tpAVC6_aiScale4.Controls.Add(Label935)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal2y)
        tpAVC6_aiScale4.Controls.Add(Label936)
        tpAVC6_aiScale4.Controls.Add(Label937)
        tpAVC6_aiScale4.Controls.Add(Label938)
        tpAVC6_aiScale4.Controls.Add(Label939)
        tpAVC6_aiScale4.Controls.Add(Label940)
        tpAVC6_aiScale4.Controls.Add(Label941)
        tpAVC6_aiScale4.Controls.Add(Label942)
        tpAVC6_aiScale4.Controls.Add(Label943)
        tpAVC6_aiScale4.Controls.Add(Label944)
        tpAVC6_aiScale4.Controls.Add(Label945)
        tpAVC6_aiScale4.Controls.Add(Label946)
        tpAVC6_aiScale4.Controls.Add(Label947)
        tpAVC6_aiScale4.Controls.Add(Label948)
        tpAVC6_aiScale4.Controls.Add(Label949)
        tpAVC6_aiScale4.Controls.Add(Label950)
        tpAVC6_aiScale4.Controls.Add(Label951)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_MaxInput)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_MinInput)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal2y)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal2x)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal1y)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_TypeP4)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_TypeP3)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_TypeP2)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_TypeP1)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_Type)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal2x)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal1y)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_PrimaryCal1x)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_FullScaleInput)
        tpAVC6_aiScale4.Controls.Add(tbAVC6_aiScale4_SecondaryCal1x)
        tpAVC6_aiScale4.Controls.Add(Label952)
        tpAVC6_aiScale4.Controls.Add(Label953)
        tpAVC6_aiScale4.Controls.Add(Label954)
        tpAVC6_aiScale4.Controls.Add(Label955)
        tpAVC6_aiScale4.Controls.Add(Label956)
        tpAVC6_aiScale4.Controls.Add(Label957)
        tpAVC6_aiScale4.Controls.Add(Label958)
        tpAVC6_aiScale4.Controls.Add(Label959)
        tpAVC6_aiScale4.Controls.Add(Label960)
        tpAVC6_aiScale4.Controls.Add(Label961)
        tpAVC6_aiScale4.Controls.Add(Label962)
        tpAVC6_aiScale4.Controls.Add(Label963)
        tpAVC6_aiScale4.Controls.Add(Label964)
        tpAVC6_aiScale4.Controls.Add(Label965)
        tpAVC6_aiScale4.Controls.Add(Label966)
        tpAVC6_aiScale4.Location = New System.Drawing.Point(4, 25)
        tpAVC6_aiScale4.Name = "tpAVC6_aiScale4"
        tpAVC6_aiScale4.Size = New System.Drawing.Size(494, 619)
        tpAVC6_aiScale4.TabIndex = 3
        tpAVC6_aiScale4.Text = "Analog Input 4 Scale"
        tpAVC6_aiScale4.ToolTipText = "AI-4 Configuration"
        '
        'Label933
        '
        Label933.AutoSize = True
        Label933.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label933.Location = New System.Drawing.Point(280, 45)
        Label933.Name = "Label933"
        Label933.Size = New System.Drawing.Size(104, 13)
        Label933.TabIndex = 177
        Label933.Text = "(Analog Input VREF)"
        '
        'tbAVC6_aiScale4_Vref
        '
        tbAVC6_aiScale4_Vref.Location = New System.Drawing.Point(162, 42)
        tbAVC6_aiScale4_Vref.Name = "tbAVC6_aiScale4_Vref"
        tbAVC6_aiScale4_Vref.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_Vref.TabIndex = 176
        tbAVC6_aiScale4_Vref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label934
        '
        Label934.AutoSize = True
        Label934.Location = New System.Drawing.Point(115, 45)
        Label934.Name = "Label934"
        Label934.Size = New System.Drawing.Size(38, 13)
        Label934.TabIndex = 175
        Label934.Text = "VREF:"
        '
        'Label935
        '
        Label935.AutoSize = True
        Label935.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label935.Location = New System.Drawing.Point(280, 152)
        Label935.Name = "Label935"
        Label935.Size = New System.Drawing.Size(153, 13)
        Label935.TabIndex = 174
        Label935.Text = "(Primary Point 2 - Y Coordinate)"
        '
        'tbAVC6_aiScale4_PrimaryCal2y
        '
        tbAVC6_aiScale4_PrimaryCal2y.BackColor = System.Drawing.Color.Gold
        tbAVC6_aiScale4_PrimaryCal2y.Location = New System.Drawing.Point(162, 146)
        tbAVC6_aiScale4_PrimaryCal2y.Name = "tbAVC6_aiScale4_PrimaryCal2y"
        tbAVC6_aiScale4_PrimaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_PrimaryCal2y.TabIndex = 173
        tbAVC6_aiScale4_PrimaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label936
        '
        Label936.AutoSize = True
        Label936.Location = New System.Drawing.Point(19, 147)
        Label936.Name = "Label936"
        Label936.Size = New System.Drawing.Size(137, 13)
        Label936.TabIndex = 172
        Label936.Text = "Primary Calibration Point 2y:"
        '
        'Label937
        '
        Label937.AutoSize = True
        Label937.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label937.Location = New System.Drawing.Point(280, 438)
        Label937.Name = "Label937"
        Label937.Size = New System.Drawing.Size(206, 13)
        Label937.TabIndex = 171
        Label937.Text = "(Max. Input on the Analog Input 4 channel)"
        '
        'Label938
        '
        Label938.AutoSize = True
        Label938.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label938.Location = New System.Drawing.Point(280, 412)
        Label938.Name = "Label938"
        Label938.Size = New System.Drawing.Size(206, 13)
        Label938.TabIndex = 170
        Label938.Text = "(Min. Input on the Analog Input 4 channel)"
        '
        'Label939
        '
        Label939.AutoSize = True
        Label939.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label939.Location = New System.Drawing.Point(280, 386)
        Label939.Name = "Label939"
        Label939.Size = New System.Drawing.Size(170, 13)
        Label939.TabIndex = 169
        Label939.Text = "(Secondary Point 2 - Y Coordinate)"
        '
        'Label940
        '
        Label940.AutoSize = True
        Label940.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label940.Location = New System.Drawing.Point(280, 360)
        Label940.Name = "Label940"
        Label940.Size = New System.Drawing.Size(170, 13)
        Label940.TabIndex = 168
        Label940.Text = "(Secondary Point 2 - X Coordinate)"
        '
        'Label941
        '
        Label941.AutoSize = True
        Label941.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label941.Location = New System.Drawing.Point(280, 334)
        Label941.Name = "Label941"
        Label941.Size = New System.Drawing.Size(170, 13)
        Label941.TabIndex = 167
        Label941.Text = "(Secondary Point 1 - Y Coordinate)"
        '
        'Label942
        '
        Label942.AutoSize = True
        Label942.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label942.Location = New System.Drawing.Point(280, 282)
        Label942.Name = "Label942"
        Label942.Size = New System.Drawing.Size(166, 13)
        Label942.TabIndex = 165
        Label942.Text = "(Parameter 4 for the Analog Input)"
        '
        'Label943
        '
        Label943.AutoSize = True
        Label943.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label943.Location = New System.Drawing.Point(280, 256)
        Label943.Name = "Label943"
        Label943.Size = New System.Drawing.Size(166, 13)
        Label943.TabIndex = 164
        Label943.Text = "(Parameter 3 for the Analog Input)"
        '
        'Label944
        '
        Label944.AutoSize = True
        Label944.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label944.Location = New System.Drawing.Point(280, 230)
        Label944.Name = "Label944"
        Label944.Size = New System.Drawing.Size(166, 13)
        Label944.TabIndex = 163
        Label944.Text = "(Parameter 2 for the Analog Input)"
        '
        'Label945
        '
        Label945.AutoSize = True
        Label945.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label945.Location = New System.Drawing.Point(280, 204)
        Label945.Name = "Label945"
        Label945.Size = New System.Drawing.Size(166, 13)
        Label945.TabIndex = 162
        Label945.Text = "(Parameter 1 for the Analog Input)"
        '
        'Label946
        '
        Label946.AutoSize = True
        Label946.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label946.Location = New System.Drawing.Point(280, 178)
        Label946.Name = "Label946"
        Label946.Size = New System.Drawing.Size(197, 13)
        Label946.TabIndex = 161
        Label946.Text = "(Type of Input [Volts, Amps, Ohms, etc.])"
        '
        'Label947
        '
        Label947.AutoSize = True
        Label947.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label947.Location = New System.Drawing.Point(280, 126)
        Label947.Name = "Label947"
        Label947.Size = New System.Drawing.Size(153, 13)
        Label947.TabIndex = 160
        Label947.Text = "(Primary Point 2 - X Coordinate)"
        '
        'Label948
        '
        Label948.AutoSize = True
        Label948.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label948.Location = New System.Drawing.Point(280, 100)
        Label948.Name = "Label948"
        Label948.Size = New System.Drawing.Size(153, 13)
        Label948.TabIndex = 159
        Label948.Text = "(Primary Point 1 - Y Coordinate)"
        '
        'Label949
        '
        Label949.AutoSize = True
        Label949.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label949.Location = New System.Drawing.Point(280, 74)
        Label949.Name = "Label949"
        Label949.Size = New System.Drawing.Size(153, 13)
        Label949.TabIndex = 158
        Label949.Text = "(Primary Point 1 - X Coordinate)"
        '
        'Label950
        '
        Label950.AutoSize = True
        Label950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label950.Location = New System.Drawing.Point(280, 19)
        Label950.Name = "Label950"
        Label950.Size = New System.Drawing.Size(122, 13)
        Label950.TabIndex = 157
        Label950.Text = "(Analog Input Full Scale)"
        '
        'Label951
        '
        Label951.AutoSize = True
        Label951.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label951.Location = New System.Drawing.Point(280, 308)
        Label951.Name = "Label951"
        Label951.Size = New System.Drawing.Size(170, 13)
        Label951.TabIndex = 166
        Label951.Text = "(Secondary Point 1 - X Coordinate)"
        '
        'tbAVC6_aiScale4_MaxInput
        '
        tbAVC6_aiScale4_MaxInput.Location = New System.Drawing.Point(162, 432)
        tbAVC6_aiScale4_MaxInput.Name = "tbAVC6_aiScale4_MaxInput"
        tbAVC6_aiScale4_MaxInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_MaxInput.TabIndex = 156
        tbAVC6_aiScale4_MaxInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_MinInput
        '
        tbAVC6_aiScale4_MinInput.Location = New System.Drawing.Point(162, 406)
        tbAVC6_aiScale4_MinInput.Name = "tbAVC6_aiScale4_MinInput"
        tbAVC6_aiScale4_MinInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_MinInput.TabIndex = 155
        tbAVC6_aiScale4_MinInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2y
        '
        tbAVC6_aiScale4_SecondaryCal2y.Location = New System.Drawing.Point(162, 380)
        tbAVC6_aiScale4_SecondaryCal2y.Name = "tbAVC6_aiScale4_SecondaryCal2y"
        tbAVC6_aiScale4_SecondaryCal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_SecondaryCal2y.TabIndex = 154
        tbAVC6_aiScale4_SecondaryCal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal2x
        '
        tbAVC6_aiScale4_SecondaryCal2x.Location = New System.Drawing.Point(162, 354)
        tbAVC6_aiScale4_SecondaryCal2x.Name = "tbAVC6_aiScale4_SecondaryCal2x"
        tbAVC6_aiScale4_SecondaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_SecondaryCal2x.TabIndex = 153
        tbAVC6_aiScale4_SecondaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1y
        '
        tbAVC6_aiScale4_SecondaryCal1y.Location = New System.Drawing.Point(162, 328)
        tbAVC6_aiScale4_SecondaryCal1y.Name = "tbAVC6_aiScale4_SecondaryCal1y"
        tbAVC6_aiScale4_SecondaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_SecondaryCal1y.TabIndex = 152
        tbAVC6_aiScale4_SecondaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP4
        '
        tbAVC6_aiScale4_TypeP4.Location = New System.Drawing.Point(162, 276)
        tbAVC6_aiScale4_TypeP4.Name = "tbAVC6_aiScale4_TypeP4"
        tbAVC6_aiScale4_TypeP4.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_TypeP4.TabIndex = 151
        tbAVC6_aiScale4_TypeP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP3
        '
        tbAVC6_aiScale4_TypeP3.Location = New System.Drawing.Point(162, 250)
        tbAVC6_aiScale4_TypeP3.Name = "tbAVC6_aiScale4_TypeP3"
        tbAVC6_aiScale4_TypeP3.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_TypeP3.TabIndex = 150
        tbAVC6_aiScale4_TypeP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP2
        '
        tbAVC6_aiScale4_TypeP2.Location = New System.Drawing.Point(162, 224)
        tbAVC6_aiScale4_TypeP2.Name = "tbAVC6_aiScale4_TypeP2"
        tbAVC6_aiScale4_TypeP2.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_TypeP2.TabIndex = 149
        tbAVC6_aiScale4_TypeP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_TypeP1
        '
        tbAVC6_aiScale4_TypeP1.Location = New System.Drawing.Point(162, 198)
        tbAVC6_aiScale4_TypeP1.Name = "tbAVC6_aiScale4_TypeP1"
        tbAVC6_aiScale4_TypeP1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_TypeP1.TabIndex = 148
        tbAVC6_aiScale4_TypeP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_Type
        '
        tbAVC6_aiScale4_Type.Location = New System.Drawing.Point(162, 172)
        tbAVC6_aiScale4_Type.Name = "tbAVC6_aiScale4_Type"
        tbAVC6_aiScale4_Type.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_Type.TabIndex = 147
        tbAVC6_aiScale4_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal2x
        '
        tbAVC6_aiScale4_PrimaryCal2x.Location = New System.Drawing.Point(162, 120)
        tbAVC6_aiScale4_PrimaryCal2x.Name = "tbAVC6_aiScale4_PrimaryCal2x"
        tbAVC6_aiScale4_PrimaryCal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_PrimaryCal2x.TabIndex = 146
        tbAVC6_aiScale4_PrimaryCal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1y
        '
        tbAVC6_aiScale4_PrimaryCal1y.Location = New System.Drawing.Point(162, 94)
        tbAVC6_aiScale4_PrimaryCal1y.Name = "tbAVC6_aiScale4_PrimaryCal1y"
        tbAVC6_aiScale4_PrimaryCal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_PrimaryCal1y.TabIndex = 145
        tbAVC6_aiScale4_PrimaryCal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_PrimaryCal1x
        '
        tbAVC6_aiScale4_PrimaryCal1x.Location = New System.Drawing.Point(162, 68)
        tbAVC6_aiScale4_PrimaryCal1x.Name = "tbAVC6_aiScale4_PrimaryCal1x"
        tbAVC6_aiScale4_PrimaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_PrimaryCal1x.TabIndex = 144
        tbAVC6_aiScale4_PrimaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_FullScaleInput
        '
        tbAVC6_aiScale4_FullScaleInput.Location = New System.Drawing.Point(162, 16)
        tbAVC6_aiScale4_FullScaleInput.Name = "tbAVC6_aiScale4_FullScaleInput"
        tbAVC6_aiScale4_FullScaleInput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_FullScaleInput.TabIndex = 143
        tbAVC6_aiScale4_FullScaleInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aiScale4_SecondaryCal1x
        '
        tbAVC6_aiScale4_SecondaryCal1x.Location = New System.Drawing.Point(162, 302)
        tbAVC6_aiScale4_SecondaryCal1x.Name = "tbAVC6_aiScale4_SecondaryCal1x"
        tbAVC6_aiScale4_SecondaryCal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aiScale4_SecondaryCal1x.TabIndex = 142
        tbAVC6_aiScale4_SecondaryCal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label952
        '
        Label952.AutoSize = True
        Label952.Location = New System.Drawing.Point(75, 435)
        Label952.Name = "Label952"
        Label952.Size = New System.Drawing.Size(81, 13)
        Label952.TabIndex = 141
        Label952.Text = "Maximum Input:"
        '
        'Label953
        '
        Label953.AutoSize = True
        Label953.Location = New System.Drawing.Point(70, 19)
        Label953.Name = "Label953"
        Label953.Size = New System.Drawing.Size(83, 13)
        Label953.TabIndex = 127
        Label953.Text = "Full Scale Input:"
        '
        'Label954
        '
        Label954.AutoSize = True
        Label954.Location = New System.Drawing.Point(16, 71)
        Label954.Name = "Label954"
        Label954.Size = New System.Drawing.Size(137, 13)
        Label954.TabIndex = 128
        Label954.Text = "Primary Calibration Point 1x:"
        '
        'Label955
        '
        Label955.AutoSize = True
        Label955.Location = New System.Drawing.Point(75, 409)
        Label955.Name = "Label955"
        Label955.Size = New System.Drawing.Size(78, 13)
        Label955.TabIndex = 140
        Label955.Text = "Minimum Input:"
        '
        'Label956
        '
        Label956.AutoSize = True
        Label956.Location = New System.Drawing.Point(16, 97)
        Label956.Name = "Label956"
        Label956.Size = New System.Drawing.Size(137, 13)
        Label956.TabIndex = 129
        Label956.Text = "Primary Calibration Point 1y:"
        '
        'Label957
        '
        Label957.AutoSize = True
        Label957.Location = New System.Drawing.Point(19, 121)
        Label957.Name = "Label957"
        Label957.Size = New System.Drawing.Size(137, 13)
        Label957.TabIndex = 130
        Label957.Text = "Primary Calibration Point 2x:"
        '
        'Label958
        '
        Label958.AutoSize = True
        Label958.Location = New System.Drawing.Point(2, 383)
        Label958.Name = "Label958"
        Label958.Size = New System.Drawing.Size(154, 13)
        Label958.TabIndex = 139
        Label958.Text = "Secondary Calibration Point 2y:"
        '
        'Label959
        '
        Label959.AutoSize = True
        Label959.Location = New System.Drawing.Point(119, 175)
        Label959.Name = "Label959"
        Label959.Size = New System.Drawing.Size(34, 13)
        Label959.TabIndex = 131
        Label959.Text = "Type:"
        '
        'Label960
        '
        Label960.AutoSize = True
        Label960.Location = New System.Drawing.Point(59, 201)
        Label960.Name = "Label960"
        Label960.Size = New System.Drawing.Size(94, 13)
        Label960.TabIndex = 132
        Label960.Text = "Type Parameter 1:"
        '
        'Label961
        '
        Label961.AutoSize = True
        Label961.Location = New System.Drawing.Point(2, 357)
        Label961.Name = "Label961"
        Label961.Size = New System.Drawing.Size(154, 13)
        Label961.TabIndex = 138
        Label961.Text = "Secondary Calibration Point 2x:"
        '
        'Label962
        '
        Label962.AutoSize = True
        Label962.Location = New System.Drawing.Point(59, 227)
        Label962.Name = "Label962"
        Label962.Size = New System.Drawing.Size(94, 13)
        Label962.TabIndex = 133
        Label962.Text = "Type Parameter 2:"
        '
        'Label963
        '
        Label963.AutoSize = True
        Label963.Location = New System.Drawing.Point(59, 253)
        Label963.Name = "Label963"
        Label963.Size = New System.Drawing.Size(94, 13)
        Label963.TabIndex = 134
        Label963.Text = "Type Parameter 3:"
        '
        'Label964
        '
        Label964.AutoSize = True
        Label964.Location = New System.Drawing.Point(2, 331)
        Label964.Name = "Label964"
        Label964.Size = New System.Drawing.Size(154, 13)
        Label964.TabIndex = 137
        Label964.Text = "Secondary Calibration Point 1y:"
        '
        'Label965
        '
        Label965.AutoSize = True
        Label965.Location = New System.Drawing.Point(59, 279)
        Label965.Name = "Label965"
        Label965.Size = New System.Drawing.Size(94, 13)
        Label965.TabIndex = 135
        Label965.Text = "Type Parameter 4:"
        '
        'Label966
        '
        Label966.AutoSize = True
        Label966.Location = New System.Drawing.Point(2, 306)
        Label966.Name = "Label966"
        Label966.Size = New System.Drawing.Size(154, 13)
        Label966.TabIndex = 136
        Label966.Text = "Secondary Calibration Point 1x:"
        '
        'tpAVC6_AO
        '
        tpAVC6_AO.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_AO.Controls.Add(tcAVC6_AnalogOut)
        tpAVC6_AO.Location = New System.Drawing.Point(4, 73)
        tpAVC6_AO.Name = "tpAVC6_AO"
        tpAVC6_AO.Size = New System.Drawing.Size(509, 607)
        tpAVC6_AO.TabIndex = 2
        tpAVC6_AO.Text = "Analog Output"
        '
        'tcAVC6_AnalogOut
        '
        tcAVC6_AnalogOut.Appearance = System.Windows.Forms.TabAppearance.Buttons
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoScale1)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoScale2)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoScale3)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoScale4)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoCfg1)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoCfg2)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoCfg3)
        tcAVC6_AnalogOut.Controls.Add(tpAVC6_aoCfg4)
        tcAVC6_AnalogOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        tcAVC6_AnalogOut.Location = New System.Drawing.Point(3, 1)
        tcAVC6_AnalogOut.Multiline = True
        tcAVC6_AnalogOut.Name = "tcAVC6_AnalogOut"
        tcAVC6_AnalogOut.SelectedIndex = 0
        tcAVC6_AnalogOut.Size = New System.Drawing.Size(502, 648)
        tcAVC6_AnalogOut.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        tcAVC6_AnalogOut.TabIndex = 1
        '
        'tpAVC6_aoScale1
        '
        tpAVC6_aoScale1.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_aoScale1.Controls.Add(Label967)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1Cal2y)
        tpAVC6_aoScale1.Controls.Add(Label968)
        tpAVC6_aoScale1.Controls.Add(Label969)
        tpAVC6_aoScale1.Controls.Add(Label970)
        tpAVC6_aoScale1.Controls.Add(Label971)
        tpAVC6_aoScale1.Controls.Add(Label972)
        tpAVC6_aoScale1.Controls.Add(Label973)
        tpAVC6_aoScale1.Controls.Add(Label974)
        tpAVC6_aoScale1.Controls.Add(Label975)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1MaxOutput)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1MinOutput)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1Cal2x)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1Cal1y)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1Cal1x)
        tpAVC6_aoScale1.Controls.Add(tbAVC6_aoScale1FullScaleOutput)
        tpAVC6_aoScale1.Controls.Add(Label976)
        tpAVC6_aoScale1.Controls.Add(Label977)
        tpAVC6_aoScale1.Controls.Add(Label978)
        tpAVC6_aoScale1.Controls.Add(Label979)
        tpAVC6_aoScale1.Controls.Add(Label980)
        tpAVC6_aoScale1.Controls.Add(Label981)
        tpAVC6_aoScale1.Controls.Add(Label982)
        tpAVC6_aoScale1.Location = New System.Drawing.Point(4, 73)
        tpAVC6_aoScale1.Name = "tpAVC6_aoScale1"
        tpAVC6_aoScale1.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_aoScale1.Size = New System.Drawing.Size(494, 571)
        tpAVC6_aoScale1.TabIndex = 0
        tpAVC6_aoScale1.Text = "Analog Output 1 Scale"
        '
        'Label967
        '
        Label967.AutoSize = True
        Label967.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label967.Location = New System.Drawing.Point(281, 151)
        Label967.Name = "Label967"
        Label967.Size = New System.Drawing.Size(116, 13)
        Label967.TabIndex = 198
        Label967.Text = "(Point 2 - Y Coordinate)"
        '
        'tbAVC6_aoScale1Cal2y
        '
        tbAVC6_aoScale1Cal2y.Location = New System.Drawing.Point(163, 145)
        tbAVC6_aoScale1Cal2y.Name = "tbAVC6_aoScale1Cal2y"
        tbAVC6_aoScale1Cal2y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1Cal2y.TabIndex = 197
        tbAVC6_aoScale1Cal2y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label968
        '
        Label968.AutoSize = True
        Label968.Location = New System.Drawing.Point(62, 145)
        Label968.Name = "Label968"
        Label968.Size = New System.Drawing.Size(100, 13)
        Label968.TabIndex = 196
        Label968.Text = "Calibration Point 2y:"
        '
        'Label969
        '
        Label969.AutoSize = True
        Label969.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label969.Location = New System.Drawing.Point(281, 18)
        Label969.Name = "Label969"
        Label969.Size = New System.Drawing.Size(52, 13)
        Label969.TabIndex = 195
        Label969.Text = "(Channel)"
        '
        'Label970
        '
        Label970.AutoSize = True
        Label970.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label970.Location = New System.Drawing.Point(281, 203)
        Label970.Name = "Label970"
        Label970.Size = New System.Drawing.Size(170, 13)
        Label970.TabIndex = 194
        Label970.Text = "(Maximum Bit Value on the Output)"
        '
        'Label971
        '
        Label971.AutoSize = True
        Label971.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label971.Location = New System.Drawing.Point(281, 177)
        Label971.Name = "Label971"
        Label971.Size = New System.Drawing.Size(167, 13)
        Label971.TabIndex = 193
        Label971.Text = "(Minimum Bit Value on the Output)"
        '
        'Label972
        '
        Label972.AutoSize = True
        Label972.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label972.Location = New System.Drawing.Point(281, 125)
        Label972.Name = "Label972"
        Label972.Size = New System.Drawing.Size(116, 13)
        Label972.TabIndex = 192
        Label972.Text = "(Point 2 - X Coordinate)"
        '
        'Label973
        '
        Label973.AutoSize = True
        Label973.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label973.Location = New System.Drawing.Point(281, 99)
        Label973.Name = "Label973"
        Label973.Size = New System.Drawing.Size(116, 13)
        Label973.TabIndex = 191
        Label973.Text = "(Point 1 - Y Coordinate)"
        '
        'Label974
        '
        Label974.AutoSize = True
        Label974.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label974.Location = New System.Drawing.Point(281, 73)
        Label974.Name = "Label974"
        Label974.Size = New System.Drawing.Size(116, 13)
        Label974.TabIndex = 190
        Label974.Text = "(Point 1 - X Coordinate)"
        '
        'Label975
        '
        Label975.AutoSize = True
        Label975.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label975.Location = New System.Drawing.Point(281, 44)
        Label975.Name = "Label975"
        Label975.Size = New System.Drawing.Size(130, 13)
        Label975.TabIndex = 189
        Label975.Text = "(Analog Output Full Scale)"
        '
        'tbAVC6_aoScale1
        '
        tbAVC6_aoScale1.Location = New System.Drawing.Point(163, 15)
        tbAVC6_aoScale1.Name = "tbAVC6_aoScale1"
        tbAVC6_aoScale1.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1.TabIndex = 188
        tbAVC6_aoScale1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MaxOutput
        '
        tbAVC6_aoScale1MaxOutput.Location = New System.Drawing.Point(163, 197)
        tbAVC6_aoScale1MaxOutput.Name = "tbAVC6_aoScale1MaxOutput"
        tbAVC6_aoScale1MaxOutput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1MaxOutput.TabIndex = 187
        tbAVC6_aoScale1MaxOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1MinOutput
        '
        tbAVC6_aoScale1MinOutput.Location = New System.Drawing.Point(163, 171)
        tbAVC6_aoScale1MinOutput.Name = "tbAVC6_aoScale1MinOutput"
        tbAVC6_aoScale1MinOutput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1MinOutput.TabIndex = 186
        tbAVC6_aoScale1MinOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal2x
        '
        tbAVC6_aoScale1Cal2x.Location = New System.Drawing.Point(163, 119)
        tbAVC6_aoScale1Cal2x.Name = "tbAVC6_aoScale1Cal2x"
        tbAVC6_aoScale1Cal2x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1Cal2x.TabIndex = 185
        tbAVC6_aoScale1Cal2x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1y
        '
        tbAVC6_aoScale1Cal1y.Location = New System.Drawing.Point(163, 93)
        tbAVC6_aoScale1Cal1y.Name = "tbAVC6_aoScale1Cal1y"
        tbAVC6_aoScale1Cal1y.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1Cal1y.TabIndex = 184
        tbAVC6_aoScale1Cal1y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1Cal1x
        '
        tbAVC6_aoScale1Cal1x.Location = New System.Drawing.Point(163, 67)
        tbAVC6_aoScale1Cal1x.Name = "tbAVC6_aoScale1Cal1x"
        tbAVC6_aoScale1Cal1x.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1Cal1x.TabIndex = 183
        tbAVC6_aoScale1Cal1x.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAVC6_aoScale1FullScaleOutput
        '
        tbAVC6_aoScale1FullScaleOutput.Location = New System.Drawing.Point(163, 41)
        tbAVC6_aoScale1FullScaleOutput.Name = "tbAVC6_aoScale1FullScaleOutput"
        tbAVC6_aoScale1FullScaleOutput.Size = New System.Drawing.Size(112, 20)
        tbAVC6_aoScale1FullScaleOutput.TabIndex = 182
        tbAVC6_aoScale1FullScaleOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label976
        '
        Label976.AutoSize = True
        Label976.Location = New System.Drawing.Point(71, 44)
        Label976.Name = "Label976"
        Label976.Size = New System.Drawing.Size(91, 13)
        Label976.TabIndex = 175
        Label976.Text = "Full Scale Output:"
        '
        'Label977
        '
        Label977.AutoSize = True
        Label977.Location = New System.Drawing.Point(62, 70)
        Label977.Name = "Label977"
        Label977.Size = New System.Drawing.Size(100, 13)
        Label977.TabIndex = 176
        Label977.Text = "Calibration Point 1x:"
        '
        'Label978
        '
        Label978.AutoSize = True
        Label978.Location = New System.Drawing.Point(62, 96)
        Label978.Name = "Label978"
        Label978.Size = New System.Drawing.Size(100, 13)
        Label978.TabIndex = 177
        Label978.Text = "Calibration Point 1y:"
        '
        'Label979
        '
        Label979.AutoSize = True
        Label979.Location = New System.Drawing.Point(62, 121)
        Label979.Name = "Label979"
        Label979.Size = New System.Drawing.Size(100, 13)
        Label979.TabIndex = 178
        Label979.Text = "Calibration Point 2x:"
        '
        'Label980
        '
        Label980.AutoSize = True
        Label980.Location = New System.Drawing.Point(76, 174)
        Label980.Name = "Label980"
        Label980.Size = New System.Drawing.Size(86, 13)
        Label980.TabIndex = 179
        Label980.Text = "Minimum Output:"
        '
        'Label981
        '
        Label981.AutoSize = True
        Label981.Location = New System.Drawing.Point(73, 200)
        Label981.Name = "Label981"
        Label981.Size = New System.Drawing.Size(89, 13)
        Label981.TabIndex = 180
        Label981.Text = "Maximum Output:"
        '
        'Label982
        '
        Label982.AutoSize = True
        Label982.Location = New System.Drawing.Point(33, 18)
        Label982.Name = "Label982"
        Label982.Size = New System.Drawing.Size(129, 13)
        Label982.TabIndex = 181
        Label982.Text = "Analog Output 1 Channel:"
        '
        'tpAVC6_aoScale2
        '
        tpAVC6_aoScale2.BackColor = System.Drawing.Color.Cornsilk
        tpAVC6_aoScale2.Controls.Add(Label983)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2Cal2y)
        tpAVC6_aoScale2.Controls.Add(Label984)
        tpAVC6_aoScale2.Controls.Add(Label985)
        tpAVC6_aoScale2.Controls.Add(Label986)
        tpAVC6_aoScale2.Controls.Add(Label987)
        tpAVC6_aoScale2.Controls.Add(Label988)
        tpAVC6_aoScale2.Controls.Add(Label989)
        tpAVC6_aoScale2.Controls.Add(Label990)
        tpAVC6_aoScale2.Controls.Add(Label991)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2MaxOutput)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2MinOutput)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2Cal2x)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2Cal1y)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2Cal1x)
        tpAVC6_aoScale2.Controls.Add(tbAVC6_aoScale2FullScaleOutput)
        tpAVC6_aoScale2.Controls.Add(Label992)
        tpAVC6_aoScale2.Controls.Add(Label993)
        tpAVC6_aoScale2.Controls.Add(Label994)
        tpAVC6_aoScale2.Controls.Add(Label995)
        tpAVC6_aoScale2.Controls.Add(Label996)
        tpAVC6_aoScale2.Controls.Add(Label997)
        tpAVC6_aoScale2.Controls.Add(Label998)
        tpAVC6_aoScale2.Location = New System.Drawing.Point(4, 73)
        tpAVC6_aoScale2.Name = "tpAVC6_aoScale2"
        tpAVC6_aoScale2.Padding = New System.Windows.Forms.Padding(3)
        tpAVC6_aoScale2.Size = New System.Drawing.Size(494, 571)
        tpAVC6_aoScale2.TabIndex = 1
        tpAVC6_aoScale2.Text = "Analog Output 2 Scale"
        '
        'Label983
        '
        Label983.AutoSize = True
        Label983.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label983.Location = New System.Drawing.Point(281, 151)
    End Sub

End Class
