Partial Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TextBox80.Tag = "Big393"
        Me.TextBox80.Text = "TextBox80"
        Me.TextBox79.BackColor = System.Drawing.Color.White
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(246, 432)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(182, 17)
        Me.TextBox79.TabIndex = 999
        Me.TextBox79.Tag = "Big392"
        Me.TextBox79.Text = "TextBox79"
        Me.TextBox78.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(246, 403)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(182, 17)
        Me.TextBox78.TabIndex = 998
        Me.TextBox78.Tag = "Big391"
        Me.TextBox78.Text = "TextBox78"
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(246, 371)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(182, 17)
        Me.TextBox77.TabIndex = 997
        Me.TextBox77.Tag = "Big390"
        Me.TextBox77.Text = "TextBox77"
        Me.TextBox76.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(246, 343)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(182, 17)
        Me.TextBox76.TabIndex = 996
        Me.TextBox76.Tag = "Big389"
        Me.TextBox76.Text = "TextBox76"
        Me.TextBox75.BackColor = System.Drawing.Color.White
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(246, 311)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(182, 17)
        Me.TextBox75.TabIndex = 995
        Me.TextBox75.Tag = "Big388"
        Me.TextBox75.Text = "TextBox75"
        Me.TextBox74.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(246, 283)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(182, 17)
        Me.TextBox74.TabIndex = 994
        Me.TextBox74.Tag = "Big387"
        Me.TextBox74.Text = "TextBox74"
        Me.TextBox73.BackColor = System.Drawing.Color.White
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(246, 251)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(182, 17)
        Me.TextBox73.TabIndex = 993
        Me.TextBox73.Tag = "Big386"
        Me.TextBox73.Text = "TextBox73"
        Me.TextBox72.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(246, 223)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(182, 17)
        Me.TextBox72.TabIndex = 992
        Me.TextBox72.Tag = "Big385"
        Me.TextBox72.Text = "TextBox72"
        Me.TextBox71.BackColor = System.Drawing.Color.White
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(246, 191)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(182, 17)
        Me.TextBox71.TabIndex = 991
        Me.TextBox71.Tag = "Big384"
        Me.TextBox71.Text = "TextBox71"
        Me.TextBox70.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(246, 163)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(182, 17)
        Me.TextBox70.TabIndex = 990
        Me.TextBox70.Tag = "Big383"
        Me.TextBox70.Text = "TextBox70"
        Me.TextBox69.BackColor = System.Drawing.Color.White
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(246, 131)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(182, 17)
        Me.TextBox69.TabIndex = 989
        Me.TextBox69.Tag = "Big382"
        Me.TextBox69.Text = "TextBox69"
        Me.TextBox68.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(246, 103)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(182, 17)
        Me.TextBox68.TabIndex = 988
        Me.TextBox68.Tag = "Big381"
        Me.TextBox68.Text = "TextBox68"
        Me.TextBox67.BackColor = System.Drawing.Color.White
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(246, 71)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(182, 17)
        Me.TextBox67.TabIndex = 987
        Me.TextBox67.Tag = "Big380"
        Me.TextBox67.Text = "TextBox67"
        Me.TextBox66.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(246, 43)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(182, 17)
        Me.TextBox66.TabIndex = 986
        Me.TextBox66.Tag = "Big379"
        Me.TextBox66.Text = "TextBox66"
        Me.TextBox65.BackColor = System.Drawing.Color.White
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(246, 9)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(182, 17)
        Me.TextBox65.TabIndex = 985
        Me.TextBox65.Tag = "Big378"
        Me.TextBox65.Text = "TextBox65"
        Me.TextBox64.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(3, 951)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(186, 17)
        Me.TextBox64.TabIndex = 984
        Me.TextBox64.Tag = "Big564"
        Me.TextBox64.Text = "TextBox64"
        Me.TextBox63.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(3, 936)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(186, 17)
        Me.TextBox63.TabIndex = 983
        Me.TextBox63.Tag = "Big565"
        Me.TextBox63.Text = "TextBox63"
        Me.TextBox62.BackColor = System.Drawing.Color.White
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(3, 921)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(186, 17)
        Me.TextBox62.TabIndex = 982
        Me.TextBox62.Tag = "Big562"
        Me.TextBox62.Text = "TextBox62"
        Me.TextBox61.BackColor = System.Drawing.Color.White
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(3, 906)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(186, 17)
        Me.TextBox61.TabIndex = 981
        Me.TextBox61.Tag = "Big563"
        Me.TextBox61.Text = "TextBox61"
        Me.TextBox60.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox60.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(3, 891)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(186, 17)
        Me.TextBox60.TabIndex = 980
        Me.TextBox60.Tag = "Big560"
        Me.TextBox60.Text = "TextBox60"
        Me.TextBox59.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox59.Cursor = System.Windows.Forms.Cursors.UpArrow
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(3, 876)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(186, 17)
        Me.TextBox59.TabIndex = 979
        Me.TextBox59.Tag = "Big561"
        Me.TextBox59.Text = "TextBox59"
        Me.TextBox58.BackColor = System.Drawing.Color.White
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(3, 861)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(186, 17)
        Me.TextBox58.TabIndex = 978
        Me.TextBox58.Tag = "Big558"
        Me.TextBox58.Text = "TextBox58"
        Me.TextBox57.BackColor = System.Drawing.Color.White
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(3, 846)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(186, 17)
        Me.TextBox57.TabIndex = 977
        Me.TextBox57.Tag = "Big559"
        Me.TextBox57.Text = "TextBox57"
        Me.TextBox56.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(3, 831)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(186, 17)
        Me.TextBox56.TabIndex = 976
        Me.TextBox56.Tag = "Big556"
        Me.TextBox56.Text = "TextBox56"
        Me.TextBox55.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(3, 816)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(186, 17)
        Me.TextBox55.TabIndex = 975
        Me.TextBox55.Tag = "Big557"
        Me.TextBox55.Text = "TextBox55"
        Me.TextBox54.BackColor = System.Drawing.Color.White
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(3, 801)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(186, 17)
        Me.TextBox54.TabIndex = 974
        Me.TextBox54.Tag = "Big554"
        Me.TextBox54.Text = "TextBox54"
        Me.TextBox53.BackColor = System.Drawing.Color.White
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(3, 786)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(186, 17)
        Me.TextBox53.TabIndex = 973
        Me.TextBox53.Tag = "Big555"
        Me.TextBox53.Text = "TextBox53"
        Me.TextBox52.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(3, 771)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(186, 17)
        Me.TextBox52.TabIndex = 972
        Me.TextBox52.Tag = "Big552"
        Me.TextBox52.Text = "TextBox52"
        Me.TextBox51.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(3, 756)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(186, 17)
        Me.TextBox51.TabIndex = 971
        Me.TextBox51.Tag = "Big553"
        Me.TextBox51.Text = "TextBox51"
        Me.TextBox50.BackColor = System.Drawing.Color.White
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(3, 741)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(186, 17)
        Me.TextBox50.TabIndex = 970
        Me.TextBox50.Tag = "Big550"
        Me.TextBox50.Text = "TextBox50"
        Me.TextBox49.BackColor = System.Drawing.Color.White
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(3, 726)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(186, 17)
        Me.TextBox49.TabIndex = 969
        Me.TextBox49.Tag = "Big551"
        Me.TextBox49.Text = "TextBox49"
        Me.TextBox48.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(3, 711)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(186, 17)
        Me.TextBox48.TabIndex = 968
        Me.TextBox48.Tag = "Big548"
        Me.TextBox48.Text = "TextBox48"
        Me.TextBox47.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(3, 696)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(186, 17)
        Me.TextBox47.TabIndex = 967
        Me.TextBox47.Tag = "Big549"
        Me.TextBox47.Text = "TextBox47"
        Me.TextBox46.BackColor = System.Drawing.Color.White
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(3, 681)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(186, 17)
        Me.TextBox46.TabIndex = 966
        Me.TextBox46.Tag = "Big546"
        Me.TextBox46.Text = "TextBox46"
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(3, 666)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(186, 17)
        Me.TextBox45.TabIndex = 965
        Me.TextBox45.Tag = "Big547"
        Me.TextBox45.Text = "TextBox45"
        Me.TextBox44.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(3, 651)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(186, 17)
        Me.TextBox44.TabIndex = 964
        Me.TextBox44.Tag = "Big544"
        Me.TextBox44.Text = "TextBox44"
        Me.TextBox43.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(3, 636)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(186, 17)
        Me.TextBox43.TabIndex = 963
        Me.TextBox43.Tag = "Big545"
        Me.TextBox43.Text = "TextBox43"
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(3, 621)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(186, 17)
        Me.TextBox42.TabIndex = 962
        Me.TextBox42.Tag = "Big542"
        Me.TextBox42.Text = "TextBox42"
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(3, 606)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(186, 17)
        Me.TextBox41.TabIndex = 961
        Me.TextBox41.Tag = "Big543"
        Me.TextBox41.Text = "TextBox41"
        Me.TextBox40.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(3, 591)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(186, 17)
        Me.TextBox40.TabIndex = 960
        Me.TextBox40.Tag = "Big540"
        Me.TextBox40.Text = "TextBox40"
        Me.TextBox39.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(3, 576)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(186, 17)
        Me.TextBox39.TabIndex = 959
        Me.TextBox39.Tag = "Big541"
        Me.TextBox39.Text = "TextBox39"
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(3, 561)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(186, 17)
        Me.TextBox38.TabIndex = 958
        Me.TextBox38.Tag = "Big538"
        Me.TextBox38.Text = "TextBox38"
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(3, 546)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(186, 17)
        Me.TextBox37.TabIndex = 957
        Me.TextBox37.Tag = "Big539"
        Me.TextBox37.Text = "TextBox37"
        Me.TextBox36.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(3, 531)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(186, 17)
        Me.TextBox36.TabIndex = 956
        Me.TextBox36.Tag = "Big536"
        Me.TextBox36.Text = "TextBox36"
        Me.TextBox35.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(3, 516)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(186, 17)
        Me.TextBox35.TabIndex = 955
        Me.TextBox35.Tag = "Big537"
        Me.TextBox35.Text = "TextBox35"
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(3, 501)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(186, 17)
        Me.TextBox34.TabIndex = 954
        Me.TextBox34.Tag = "Big534"
        Me.TextBox34.Text = "TextBox34"
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(3, 486)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(186, 17)
        Me.TextBox33.TabIndex = 953
        Me.TextBox33.Tag = "Big535"
        Me.TextBox33.Text = "TextBox33"
        Me.TextBox32.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(3, 470)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(186, 17)
        Me.TextBox32.TabIndex = 952
        Me.TextBox32.Tag = "Big532"
        Me.TextBox32.Text = "TextBox32"
        Me.TextBox31.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(3, 455)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(186, 17)
        Me.TextBox31.TabIndex = 951
        Me.TextBox31.Tag = "Big533"
        Me.TextBox31.Text = "TextBox31"
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(3, 440)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(186, 17)
        Me.TextBox30.TabIndex = 950
        Me.TextBox30.Tag = "Big530"
        Me.TextBox30.Text = "TextBox30"
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(3, 425)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(186, 17)
        Me.TextBox29.TabIndex = 949
        Me.TextBox29.Tag = "Big531"
        Me.TextBox29.Text = "TextBox29"
        Me.TextBox28.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(3, 410)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(186, 17)
        Me.TextBox28.TabIndex = 948
        Me.TextBox28.Tag = "Big528"
        Me.TextBox28.Text = "TextBox28"
        Me.TextBox27.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(3, 395)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(186, 17)
        Me.TextBox27.TabIndex = 947
        Me.TextBox27.Tag = "Big529"
        Me.TextBox27.Text = "TextBox27"
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(3, 380)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(186, 17)
        Me.TextBox26.TabIndex = 946
        Me.TextBox26.Tag = "Big526"
        Me.TextBox26.Text = "TextBox26"
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(3, 365)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(186, 17)
        Me.TextBox25.TabIndex = 945
        Me.TextBox25.Tag = "Big527"
        Me.TextBox25.Text = "TextBox25"
        Me.TextBox24.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(3, 350)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(186, 17)
        Me.TextBox24.TabIndex = 944
        Me.TextBox24.Tag = "Big524"
        Me.TextBox24.Text = "TextBox24"
        Me.TextBox23.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(3, 335)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(186, 17)
        Me.TextBox23.TabIndex = 943
        Me.TextBox23.Tag = "Big525"
        Me.TextBox23.Text = "TextBox23"
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(3, 320)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(186, 17)
        Me.TextBox22.TabIndex = 942
        Me.TextBox22.Tag = "Big522"
        Me.TextBox22.Text = "TextBox22"
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(3, 305)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(186, 17)
        Me.TextBox21.TabIndex = 941
        Me.TextBox21.Tag = "Big523"
        Me.TextBox21.Text = "TextBox21"
        Me.TextBox20.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(3, 290)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(186, 17)
        Me.TextBox20.TabIndex = 940
        Me.TextBox20.Tag = "Big520"
        Me.TextBox20.Text = "TextBox20"
        Me.TextBox19.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(3, 275)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(186, 17)
        Me.TextBox19.TabIndex = 939
        Me.TextBox19.Tag = "Big521"
        Me.TextBox19.Text = "TextBox19"
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(3, 260)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(186, 17)
        Me.TextBox18.TabIndex = 938
        Me.TextBox18.Tag = "Big518"
        Me.TextBox18.Text = "TextBox18"
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(3, 245)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(186, 17)
        Me.TextBox17.TabIndex = 937
        Me.TextBox17.Tag = "Big519"
        Me.TextBox17.Text = "TextBox17"
        Me.TextBox16.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(3, 230)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(186, 17)
        Me.TextBox16.TabIndex = 936
        Me.TextBox16.Tag = "Big516"
        Me.TextBox16.Text = "TextBox16"
        Me.TextBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(3, 215)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(186, 17)
        Me.TextBox15.TabIndex = 935
        Me.TextBox15.Tag = "Big517"
        Me.TextBox15.Text = "TextBox15"
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(3, 200)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(186, 17)
        Me.TextBox14.TabIndex = 934
        Me.TextBox14.Tag = "Big514"
        Me.TextBox14.Text = "TextBox14"
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(3, 185)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(186, 17)
        Me.TextBox13.TabIndex = 933
        Me.TextBox13.Tag = "Big515"
        Me.TextBox13.Text = "TextBox13"
        Me.TextBox12.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(3, 170)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(186, 17)
        Me.TextBox12.TabIndex = 932
        Me.TextBox12.Tag = "Big512"
        Me.TextBox12.Text = "TextBox12"
        Me.TextBox11.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(3, 155)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(186, 17)
        Me.TextBox11.TabIndex = 931
        Me.TextBox11.Tag = "Big513"
        Me.TextBox11.Text = "TextBox11"
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(3, 140)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(186, 17)
        Me.TextBox10.TabIndex = 930
        Me.TextBox10.Tag = "Big510"
        Me.TextBox10.Text = "TextBox10"
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(3, 125)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(186, 17)
        Me.TextBox9.TabIndex = 929
        Me.TextBox9.Tag = "Big511"
        Me.TextBox9.Text = "TextBox9"
        Me.TextBox8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(3, 110)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(186, 17)
        Me.TextBox8.TabIndex = 928
        Me.TextBox8.Tag = "Big508"
        Me.TextBox8.Text = "TextBox8"
        Me.TextBox7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(3, 95)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(186, 17)
        Me.TextBox7.TabIndex = 927
        Me.TextBox7.Tag = "Big509"
        Me.TextBox7.Text = "TextBox7"
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 80)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(186, 17)
        Me.TextBox6.TabIndex = 926
        Me.TextBox6.Tag = "Big506"
        Me.TextBox6.Text = "TextBox6"
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(3, 65)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(186, 17)
        Me.TextBox5.TabIndex = 925
        Me.TextBox5.Tag = "Big507"
        Me.TextBox5.Text = "TextBox5"
        Me.TextBox4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 50)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(186, 17)
        Me.TextBox4.TabIndex = 924
        Me.TextBox4.Tag = "Big504"
        Me.TextBox4.Text = "TextBox4"
        Me.TextBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 35)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(186, 17)
        Me.TextBox3.TabIndex = 923
        Me.TextBox3.Tag = "Big505"
        Me.TextBox3.Text = "TextBox3"
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(186, 17)
        Me.TextBox2.TabIndex = 922
        Me.TextBox2.Tag = "Big502"
        Me.TextBox2.Text = "TextBox2"
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 17)
        Me.TextBox1.TabIndex = 921
        Me.TextBox1.Tag = "Big503"
        Me.TextBox1.Text = "TextBox1"
        Me.Label9.BackColor = System.Drawing.Color.Khaki
        Me.Label9.Location = New System.Drawing.Point(523, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 37)
        Me.Label9.TabIndex = 1238
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Location = New System.Drawing.Point(522, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 37)
        Me.Label10.TabIndex = 1239
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Location = New System.Drawing.Point(522, 290)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 37)
        Me.Label11.TabIndex = 1240
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Location = New System.Drawing.Point(523, 414)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 37)
        Me.Label12.TabIndex = 1241
        Me.Label13.BackColor = System.Drawing.Color.Khaki
        Me.Label13.Location = New System.Drawing.Point(523, 534)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 37)
        Me.Label13.TabIndex = 1242
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.Location = New System.Drawing.Point(523, 654)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 37)
        Me.Label14.TabIndex = 1243
        Me.Label15.BackColor = System.Drawing.Color.Khaki
        Me.Label15.Location = New System.Drawing.Point(523, 775)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 37)
        Me.Label15.TabIndex = 1244
        Me.Label16.BackColor = System.Drawing.Color.Khaki
        Me.Label16.Location = New System.Drawing.Point(522, 895)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 37)
        Me.Label16.TabIndex = 1245
        Me.Label17.BackColor = System.Drawing.Color.Khaki
        Me.Label17.Location = New System.Drawing.Point(628, 83)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 97)
        Me.Label17.TabIndex = 1246
        Me.Label18.BackColor = System.Drawing.Color.Khaki
        Me.Label18.Location = New System.Drawing.Point(628, 325)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 97)
        Me.Label18.TabIndex = 1247
        Me.Label19.BackColor = System.Drawing.Color.Khaki
        Me.Label19.Location = New System.Drawing.Point(628, 564)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 97)
        Me.Label19.TabIndex = 1248
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.Location = New System.Drawing.Point(628, 806)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 97)
        Me.Label20.TabIndex = 1249
        Me.Label22.BackColor = System.Drawing.Color.Khaki
        Me.Label22.Location = New System.Drawing.Point(700, 131)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 231)
        Me.Label22.TabIndex = 1253
        Me.Label23.BackColor = System.Drawing.Color.Khaki
        Me.Label23.Location = New System.Drawing.Point(700, 617)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 231)
        Me.Label23.TabIndex = 1252
        Me.ButtonTABPRINCIPAL.BackColor = System.Drawing.Color.Yellow
        Me.ButtonTABPRINCIPAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTABPRINCIPAL.Location = New System.Drawing.Point(598, 479)
        Me.ButtonTABPRINCIPAL.Name = "ButtonTABPRINCIPAL"
        Me.ButtonTABPRINCIPAL.Size = New System.Drawing.Size(126, 23)
        Me.ButtonTABPRINCIPAL.TabIndex = 1255
        Me.ButtonTABPRINCIPAL.Text = "TABLEAU"
        Me.ButtonTABPRINCIPAL.UseVisualStyleBackColor = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Goldenrod
        Me.ClientSize = New System.Drawing.Size(792, 976)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonTABPRINCIPAL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButRéseau)
        Me.Controls.Add(Me.TextBox288)
        Me.Controls.Add(Me.TextBox287)
        Me.Controls.Add(Me.TextBox286)
        Me.Controls.Add(Me.TextBox285)
        Me.Controls.Add(Me.Lab124)
        Me.Controls.Add(Me.Lab123)
        Me.Controls.Add(Me.Lab120)
        Me.Controls.Add(Me.Lab119)
        Me.Controls.Add(Me.Lab118)
        Me.Controls.Add(Me.Lab117)
        Me.Controls.Add(Me.Lab112)
        Me.Controls.Add(Me.Lab111)
        Me.Controls.Add(Me.Lab110)
        Me.Controls.Add(Me.Lab109)
        Me.Controls.Add(Me.Lab108)
        Me.Controls.Add(Me.Lab107)
        Me.Controls.Add(Me.Lab106)
        Me.Controls.Add(Me.Lab105)
        Me.Controls.Add(Me.Lab96)
        Me.Controls.Add(Me.Lab95)
        Me.Controls.Add(Me.Lab94)
        Me.Controls.Add(Me.Lab93)
        Me.Controls.Add(Me.Lab92)
        Me.Controls.Add(Me.Lab91)
        Me.Controls.Add(Me.Lab90)
        Me.Controls.Add(Me.Lab89)
        Me.Controls.Add(Me.Lab88)
        Me.Controls.Add(Me.Lab87)
        Me.Controls.Add(Me.Lab86)
        Me.Controls.Add(Me.Lab85)
        Me.Controls.Add(Me.Lab84)
        Me.Controls.Add(Me.Lab83)
        Me.Controls.Add(Me.Lab82)
        Me.Controls.Add(Me.Lab81)
        Me.Controls.Add(Me.Lab64)
        Me.Controls.Add(Me.Lab63)
        Me.Controls.Add(Me.Lab62)
        Me.Controls.Add(Me.Lab61)
        Me.Controls.Add(Me.Lab60)
        Me.Controls.Add(Me.Lab59)
        Me.Controls.Add(Me.Lab58)
        Me.Controls.Add(Me.Lab57)
        Me.Controls.Add(Me.Lab56)
        Me.Controls.Add(Me.Lab55)
        Me.Controls.Add(Me.Lab54)
        Me.Controls.Add(Me.Lab53)
        Me.Controls.Add(Me.Lab52)
        Me.Controls.Add(Me.Lab51)
        Me.Controls.Add(Me.Lab50)
        Me.Controls.Add(Me.Lab49)
        Me.Controls.Add(Me.Lab48)
        Me.Controls.Add(Me.Lab47)
        Me.Controls.Add(Me.Lab46)
        Me.Controls.Add(Me.Lab45)
        Me.Controls.Add(Me.Lab44)
        Me.Controls.Add(Me.Lab43)
        Me.Controls.Add(Me.Lab42)
        Me.Controls.Add(Me.Lab41)
        Me.Controls.Add(Me.Lab40)
        Me.Controls.Add(Me.Lab39)
        Me.Controls.Add(Me.Lab38)
        Me.Controls.Add(Me.Lab37)
        Me.Controls.Add(Me.Lab36)
        Me.Controls.Add(Me.Lab35)
        Me.Controls.Add(Me.Lab34)
        Me.Controls.Add(Me.Lab33)
        Me.Controls.Add(Me.TextBox279)
        Me.Controls.Add(Me.TextBox278)
        Me.Controls.Add(Me.TextBox277)
        Me.Controls.Add(Me.TextBox276)
        Me.Controls.Add(Me.TextBox275)
    End Sub
End Class
