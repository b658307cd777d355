Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Labeltugi As System.Windows.Forms.Label
    Friend WithEvents Labelmae As System.Windows.Forms.Label
    Friend WithEvents lp01 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label2307 As System.Windows.Forms.Label
    Friend WithEvents Label2207 As System.Windows.Forms.Label
    Friend WithEvents Label2107 As System.Windows.Forms.Label
    Friend WithEvents Label2306 As System.Windows.Forms.Label
    Friend WithEvents Label2206 As System.Windows.Forms.Label
    Friend WithEvents Label2106 As System.Windows.Forms.Label
    Friend WithEvents Label2305 As System.Windows.Forms.Label
    Friend WithEvents Label2205 As System.Windows.Forms.Label
    Friend WithEvents Label2105 As System.Windows.Forms.Label
    Friend WithEvents Label2304 As System.Windows.Forms.Label
    Friend WithEvents Label2204 As System.Windows.Forms.Label
    Friend WithEvents Label2104 As System.Windows.Forms.Label
    Friend WithEvents Label2303 As System.Windows.Forms.Label
    Friend WithEvents Label2203 As System.Windows.Forms.Label
    Friend WithEvents Label2103 As System.Windows.Forms.Label
    Friend WithEvents lp02 As System.Windows.Forms.Label
    Friend WithEvents Label2401 As System.Windows.Forms.Label
    Friend WithEvents Label2403 As System.Windows.Forms.Label
    Friend WithEvents Label2302 As System.Windows.Forms.Label
    Friend WithEvents Label2202 As System.Windows.Forms.Label
    Friend WithEvents Label2102 As System.Windows.Forms.Label
    Friend WithEvents Label2301 As System.Windows.Forms.Label
    Friend WithEvents Label2201 As System.Windows.Forms.Label
    Friend WithEvents Label2101 As System.Windows.Forms.Label
    Friend WithEvents Label3307 As System.Windows.Forms.Label
    Friend WithEvents Label3207 As System.Windows.Forms.Label
    Friend WithEvents Label3107 As System.Windows.Forms.Label
    Friend WithEvents Label3306 As System.Windows.Forms.Label
    Friend WithEvents Label3206 As System.Windows.Forms.Label
    Friend WithEvents Label3106 As System.Windows.Forms.Label
    Friend WithEvents Label3305 As System.Windows.Forms.Label
    Friend WithEvents Label3205 As System.Windows.Forms.Label
    Friend WithEvents Label3105 As System.Windows.Forms.Label
    Friend WithEvents Label3304 As System.Windows.Forms.Label
    Friend WithEvents Label3204 As System.Windows.Forms.Label
    Friend WithEvents Label3104 As System.Windows.Forms.Label
    Friend WithEvents Label3303 As System.Windows.Forms.Label
    Friend WithEvents Label3203 As System.Windows.Forms.Label
    Friend WithEvents Label3103 As System.Windows.Forms.Label
    Friend WithEvents lp03 As System.Windows.Forms.Label
    Friend WithEvents Label3401 As System.Windows.Forms.Label
    Friend WithEvents Label3403 As System.Windows.Forms.Label
    Friend WithEvents Label3302 As System.Windows.Forms.Label
    Friend WithEvents Label3202 As System.Windows.Forms.Label
    Friend WithEvents Label3102 As System.Windows.Forms.Label
    Friend WithEvents Label3301 As System.Windows.Forms.Label
    Friend WithEvents Label3201 As System.Windows.Forms.Label
    Friend WithEvents Label3101 As System.Windows.Forms.Label
    Friend WithEvents Label4307 As System.Windows.Forms.Label
    Friend WithEvents Label4207 As System.Windows.Forms.Label
    Friend WithEvents Label4107 As System.Windows.Forms.Label
    Friend WithEvents Label4306 As System.Windows.Forms.Label

#End Region

End Class
