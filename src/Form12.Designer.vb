Partial Class Form12
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl11201 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1201 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1201 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1235 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1237 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1236 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1224 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1216 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1208 As System.Windows.Forms.TextBox
    Friend WithEvents Label1202 As System.Windows.Forms.Label
    Friend WithEvents Label1203 As System.Windows.Forms.Label
    Friend WithEvents Label1205 As System.Windows.Forms.Label
    Friend WithEvents TextBox1203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1202 As System.Windows.Forms.TextBox
    Friend WithEvents Label1204 As System.Windows.Forms.Label
    Friend WithEvents TextBox1204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1201 As System.Windows.Forms.TextBox
    Friend WithEvents Label1201 As System.Windows.Forms.Label
    Friend WithEvents TabPage1202 As System.Windows.Forms.TabPage
    Friend WithEvents Button1202 As System.Windows.Forms.Button
    Friend WithEvents Button1201 As System.Windows.Forms.Button
    Friend WithEvents TextBox1296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1297 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1294 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1291 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1293 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1288 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1290 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1276 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1278 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1275 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1277 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1272 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1274 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1271 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1273 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1270 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1265 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1260 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1259 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1261 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1256 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1258 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1257 As System.Windows.Forms.TextBox
    Friend WithEvents Label1207 As System.Windows.Forms.Label
    Friend WithEvents Label1208 As System.Windows.Forms.Label
    Friend WithEvents Label1210 As System.Windows.Forms.Label
    Friend WithEvents TextBox1252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1251 As System.Windows.Forms.TextBox
    Friend WithEvents Label1209 As System.Windows.Forms.Label
    Friend WithEvents TextBox1253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1250 As System.Windows.Forms.TextBox
    Friend WithEvents Label1206 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1203 As System.Windows.Forms.Button
End Class
