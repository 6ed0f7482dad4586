' Writes a three.js viewer script, velravia.js, that draws the current model in a browser.
' Dsp_Web_MSK fixes the file name, and Save_MSK_JS writes the script one line at a time. The
' script's coordinates come from the Draw_Dan extents and the NORNELOR.khn and NORNELOR.Dos data,
' each scaled by 100 and formatted with StrTool.ValToStr. The emitted calls rely on helper
' functions from the script files it loads first. The emitted text must stay in order: it loads
' the helpers, defines init with its scene, objects and lights, and then starts the render loop
' and the resize handling.
Imports Include

Module MSK_Java
    Public Sub Dsp_Web_MSK()
        Dim JSF As String
        ' The path is relative, so the file lands in the process's current directory. Any existing
        ' file there is replaced.
        JSF = "velravia.js"
        ' The return value is ignored. An exception from the write is not caught here, so it
        ' reaches the caller of Dsp_Web_MSK.
        Save_MSK_JS(JSF)
    End Sub
    ''' <summary>
    ''' Returns 0 when the write succeeded. Exceptions are passed on to the caller,
    ''' so callers can tell that a write failed.
    ''' </summary>
    Private Function Save_MSK_JS(ByVal SaveFileName As String)

        Try

            ' Passing False truncates any existing file instead of appending to it. The emitted
            ' comment lines hold Japanese text, so anything reading the file must also decode it
            ' as Shift-JIS to keep them intact. The Using block disposes the writer, which flushes
            ' and closes the file even when a later line throws.
            Using sw As New System.IO.StreamWriter(SaveFileName, False,
                                           System.Text.Encoding.GetEncoding("Shift-JIS"))

                Dim buf As String
                ' Deferring init to the window load event lets the script tags written below load
                ' first. That way helpers such as createGroup_yit and Set_Cube are defined before
                ' init calls them.
                buf = "window.addEventListener('load', init);"
                sw.WriteLine(buf)
                ' The doubled quotes are VB escapes, so the emitted line is
                ' document.write("<script src=\"three.min.js\"></script>"). Because this text goes
                ' into a .js file, not inline HTML, the literal </script> does not end an
                ' enclosing tag.
                buf = "document.write(""<script src=\""three.min.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""OrbitControls.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""Yaita_Geometry.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""ShapeOptions.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""dos_Geometry.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""PolyCube_Geometry.js\""></script>"");"
                sw.WriteLine(buf)
                buf = "document.write(""<script src=\""PolyPlane4_Geometry.js\""></script>"");"
                sw.WriteLine(buf)
                ' Everything emitted from here to the final closing brace sits inside init,
                ' including the nested tick and onResize functions. Those nested functions share
                ' the renderer, scene, camera and controls.
                buf = "function init() {"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "// レンダラーを作成"
                sw.WriteLine(buf)
                buf = "  const renderer = new THREE.WebGLRenderer({"
                sw.WriteLine(buf)
                ' The page that loads this script must contain a canvas with id myCanvas.
                buf = "    canvas: document.querySelector('#myCanvas'),"
                sw.WriteLine(buf)
                buf = "    antialias: true"
                sw.WriteLine(buf)
                buf = "  });"
                sw.WriteLine(buf)
                buf = "  renderer.setPixelRatio(window.devicePixelRatio);"
                sw.WriteLine(buf)
                buf = "  renderer.setClearColor(0xffffff);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "  // シーンを作成"
                sw.WriteLine(buf)
                buf = "  const scene = new THREE.Scene();"
                sw.WriteLine(buf)

                buf = "// 座標軸を表示"
                sw.WriteLine(buf)
                buf = "var axes = new THREE.AxisHelper(150);"
                sw.WriteLine(buf)
                buf = "scene.add(axes);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)

                buf = "  // カメラを作成"
                sw.WriteLine(buf)
                ' The aspect ratio of 1.0 is only a placeholder; onResize replaces it with the
                ' window's ratio before the first correct frame. The far plane of 100000 covers
                ' the 2000-deep extrusions and the ×100 scaling.
                buf = "  const camera = new THREE.PerspectiveCamera(45, 1.0, 1, 100000);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "  var controls = new THREE.OrbitControls(camera);"
                sw.WriteLine(buf)
                ' The camera sits on the negative x side, at twice the combined x extent times
                ' 100, and is centred on the y and x midpoints. For example, x_max = 10, x_min =
                ' −5, y_max = 4 and y_min = −6 give (−3000, −100, 250). Note that the model's
                ' horizontal x range is used as the scene's z coordinate.
                buf = "  controls.object.position.set(" &
                      StrTool.ValToStr(
                        -(Math.Abs(Draw_Dan.get_x_max()) + Math.Abs(Draw_Dan.get_x_min())) * 200, "##0.000", 11) & " ," &
                        StrTool.ValToStr(
                        ((Draw_Dan.get_y_max() + Draw_Dan.get_y_min()) / 2) * 100, "##0.000", 11) & "," &
                        StrTool.ValToStr(
                        ((Draw_Dan.get_x_max() + Draw_Dan.get_x_min()) / 2) * 100, "##0.000", 11) & ");"
                sw.WriteLine(buf)
                ' The target shares the camera's y and z, with x = 0, so the camera initially
                ' looks straight along the scene's x axis.
                buf = "  controls.target=new THREE.Vector3(" &
                     StrTool.ValToStr(
                        0, "##0.000", 11) & " ," &
                        StrTool.ValToStr(
                        ((Draw_Dan.get_y_max() + Draw_Dan.get_y_min()) / 2) * 100, "##0.000", 11) & "," &
                        StrTool.ValToStr(
                        ((Draw_Dan.get_x_max() + Draw_Dan.get_x_min()) / 2) * 100, "##0.000", 11) & ");"
                sw.WriteLine(buf)
                ' Damping in OrbitControls only takes effect if controls.update() runs every
                ' frame, which the emitted tick function does.
                buf = "  controls.enableDamping = true;"
                sw.WriteLine(buf)
                buf = "  controls.dampingFactor = 0.2;"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)

                buf = "//矢板データ設定"
                sw.WriteLine(buf)
                buf = "  var ymaterial=Set_smterial(0,false,1.0,true);"
                sw.WriteLine(buf)
                ' Both wall groups get the same extent, (yt_tnb − kgn_ps) × 100, and the same top,
                ' yt_tnb × 100. They differ only in the fourth value. For example, yt_tnb = 2 and
                ' kgn_ps = −8 give 1000 and 200.
                buf = "  var yits=createGroup_yit(2000," &
                     StrTool.ValToStr((NORNELOR.khn.yt_tnb - NORNELOR.khn.kgn_ps) * 100, "##0.000", 11) & "," &
                     StrTool.ValToStr(NORNELOR.khn.yt_tnb * 100, "##0.000", 11) & "," & "0,ymaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(yits);"
                sw.WriteLine(buf)
                ' The second group is placed at tn_hba × 100 instead of 0, so the two groups stand
                ' tn_hba × 100 apart along z. Reassigning yits does not remove the first group,
                ' because scene.add has already taken it.
                buf = "  yits=createGroup_yit(2000," &
                      StrTool.ValToStr((NORNELOR.khn.yt_tnb - NORNELOR.khn.kgn_ps) * 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.yt_tnb * 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.tn_hba * 100, "##0.000", 11) & ",ymaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(yits);"
                sw.WriteLine(buf)


                buf = "//タイ材データ設定"
                sw.WriteLine(buf)
                buf = "  var tmaterial=Set_tmterial(false,1.0,true);"
                sw.WriteLine(buf)
                ' The length is tn_hba × 100 + 100 and the last value is −50. For example, tn_hba
                ' = 4 gives 500 and −50, which is 50 beyond each wall group's z of 0 and 400.
                buf = "  var tzs=createGroup_tz(2000," &
                      StrTool.ValToStr(NORNELOR.khn.tn_hba * 100 + 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.tz_tnb * 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(-50, "##0.000", 11) & ",tmaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(tzs);"
                sw.WriteLine(buf)

                buf = "  var rmaterial=Set_rmterial(false,1.0,true);"
                sw.WriteLine(buf)
                ' Two groups share the size 10 and the height tz_tnb × 100. They sit at z = −40
                ' and at tn_hba × 100 + 30, one on the outer side of each wall group.
                buf = "  var rng=createGroup_rg(2000," &
                      StrTool.ValToStr(10, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.tz_tnb * 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(-40, "##0.000", 11) & ",rmaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(rng);"
                sw.WriteLine(buf)
                buf = "  rng=createGroup_rg(2000," &
                      StrTool.ValToStr(10, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.tz_tnb * 100, "##0.000", 11) & "," &
                      StrTool.ValToStr(NORNELOR.khn.tn_hba * 100 + 30, "##0.000", 11) & ",rmaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(rng);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)

                buf = "//腹起こし材"
                sw.WriteLine(buf)
                buf = "  var hmaterial=Set_hmterial(false,1.0,true);"
                sw.WriteLine(buf)
                ' As with the rg groups, one hs group is placed at −10 and the other at tn_hba ×
                ' 100 + 30, both at height tz_tnb × 100.
                buf = "  var hss=createGroup_hs(2000," & StrTool.ValToStr(NORNELOR.khn.tz_tnb * 100, "##0.000", 11) & "," &
                                                          StrTool.ValToStr(-10, "##0.000", 11) & ",hmaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(hss);"
                sw.WriteLine(buf)
                buf = "  hss=createGroup_hs(2000," & StrTool.ValToStr(NORNELOR.khn.tz_tnb * 100, "##0.000", 11) & "," &
                                                          StrTool.ValToStr(NORNELOR.khn.tn_hba * 100 + 30, "##0.000", 11) & ",hmaterial);"
                sw.WriteLine(buf)
                buf = "  scene.add(hss);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)

                ' This block is emitted only when sw_jbk is set. The same flag also suppresses the
                ' surface plane for zone 1 in the layer loop below.
                If NORNELOR.khn.sw_jbk Then
                    buf = "//上部工"
                    sw.WriteLine(buf)
                    ' The height is (ti_tnb − tn_tei) × 100. The span is (tn_hba + 1) × 100 with
                    ' offset −50, matching the tz span; for example, tn_hba = 4 gives 500 and −50.
                    buf = "  var jbk=Set_Cube_jbk(2000," &
                          StrTool.ValToStr((NORNELOR.khn.ti_tnb - NORNELOR.khn.tn_tei) * 100, "##0.000", 11) & "," &
                          StrTool.ValToStr((NORNELOR.khn.tn_hba + 1) * 100, "##0.000", 11) & "," &
                          StrTool.ValToStr(0.0#, "##0.000", 11) & "," &
                          StrTool.ValToStr((NORNELOR.khn.tn_tei) * 100, "##0.000", 11) & "," &
                          StrTool.ValToStr(-50, "##0.000", 11) & ",0);"
                    sw.WriteLine(buf)
                    buf = "  scene.add(jbk);"
                    sw.WriteLine(buf)
                    buf = ""
                    sw.WriteLine(buf)
                End If

                buf = "//土層諸元"
                sw.WriteLine(buf)
                buf = "  var dos_mtrl=[];"
                sw.WriteLine(buf)
                ' The script fills material indices 0 to 49, so every ccsw value used below must
                ' fall in that range for dos_mtrl[...] to reach a material.
                buf = "  for (var i=0;i<50;i++)"
                sw.WriteLine(buf)
                buf = "  {"
                sw.WriteLine(buf)
                buf = "    dos_mtrl[i]=Set_dos_material(i,0,0,true);"
                sw.WriteLine(buf)
                buf = "  }"
                sw.WriteLine(buf)

                Dim icbn As Integer
                Dim i As Integer
                Dim D_lv As Double
                Dim D_Xmin As Double
                Dim D_Xmax As Double
                Dim D_lvl As Double
                ' Zones 0, 1 and 2 cover x_min..0, 0..tn_hba and tn_hba..x_max, so NORNELOR.Dos.Ds
                ' needs at least three entries. A zone whose count is 0 emits nothing.
                For icbn = 0 To 2


                    For i = 0 To NORNELOR.Dos.Ds(icbn).count - 1


                        D_lv = NORNELOR.Dos.Ds(icbn).lv(i)

                        ' Each layer runs from its own level to the next layer's level, and the
                        ' last layer runs down to kgn_ps. For example, lv = {3, 1} and kgn_ps = −5
                        ' give the spans 3→1 and 1→−5.
                        If i = NORNELOR.Dos.Ds(icbn).count - 1 Then
                            D_lvl = NORNELOR.khn.kgn_ps
                        Else
                            D_lvl = NORNELOR.Dos.Ds(icbn).lv(i + 1)
                        End If

                        If icbn = 0 Then
                            D_Xmin = Draw_Dan.get_x_min()
                            D_Xmax = 0.0#
                        ElseIf icbn = 2 Then
                            D_Xmin = NORNELOR.khn.tn_hba
                            D_Xmax = Draw_Dan.get_x_max()
                        Else
                            D_Xmin = 0
                            D_Xmax = NORNELOR.khn.tn_hba
                        End If

                        ' Only the first layer of a zone gets a surface plane at its level D_lv.
                        ' Zone 1 skips it when sw_jbk is nonzero.
                        If i = 0 Then
                            Dim hmnflg As Integer
                            hmnflg = 0
                            If icbn = 1 And NORNELOR.khn.sw_jbk <> 0 Then hmnflg = 1
                            If hmnflg = 0 Then
                                buf = "  var dos_hmn=Set_dos_material(" &
                                StrTool.ValToStr(NORNELOR.Dos.Ds(icbn).ccsw(i), "0", 4) & ",1,0,false);"
                                sw.WriteLine(buf)
                                ' The twelve numbers follow a pattern of four (x, y, z) groups at
                                ' the same height D_lv × 100. They combine x 0 or 2000 with Xmin
                                ' or Xmax, which gives a flat rectangle covering the zone.
                                buf = "  var plane=Set_PolyPlane4(" &
                                    StrTool.ValToStr(0, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_lv * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_Xmin * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(0, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_lv * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_Xmax * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(2000, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_lv * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_Xmax * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(2000, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_lv * 100, "##0.000", 11) & "," &
                                    StrTool.ValToStr(D_Xmin * 100, "##0.000", 11) & "," & "dos_hmn);"
                                sw.WriteLine(buf)
                                buf = "  scene.add(plane);"
                                sw.WriteLine(buf)
                            End If
                        End If

                        ' Math.Abs keeps the height and width positive whatever order the levels
                        ' come in. With the example above and zone 1 at tn_hba = 4, layer 0 gives
                        ' a 2000 × 200 × 400 block at (0, 300, 0), and layer 1 gives a block 600
                        ' high at (0, 100, 0).
                        buf = "  var dos=Set_Cube(" & StrTool.ValToStr(2000, "##0.000", 11) & "," &
                              StrTool.ValToStr(Math.Abs(D_lv - D_lvl) * 100, "##0.000", 11) & "," &
                              StrTool.ValToStr(Math.Abs(D_Xmin - D_Xmax) * 100, "##0.000", 11) & "," &
                              StrTool.ValToStr(0, "##0.000", 11) & "," &
                              StrTool.ValToStr(D_lv * 100, "##0.000", 11) & "," &
                              StrTool.ValToStr(D_Xmin * 100, "##0.000", 11) & ",dos_mtrl[" &
                              StrTool.ValToStr(NORNELOR.Dos.Ds(icbn).ccsw(i), "0", 4) & "]);"
                        sw.WriteLine(buf)
                        buf = "  scene.add(dos);"
                        sw.WriteLine(buf)
                    Next i

                Next icbn

                buf = ""
                sw.WriteLine(buf)
                buf = "// 環境光源"
                sw.WriteLine(buf)
                buf = "var light = new THREE.AmbientLight(0xFFFFFF);"
                sw.WriteLine(buf)
                buf = "light.intensity = 0.1; // 光の強さ"
                sw.WriteLine(buf)
                ' Every light uses y = ((yt_tnb + kt_lvl) / 2) × 100. The three ambient lights are
                ' placed over zones 0, 1 and 2, and their intensities add up to 0.6.
                buf = "light.position.set(" & StrTool.ValToStr(1000, "##0.000", 11) & " ," &
                       StrTool.ValToStr(
                        ((NORNELOR.khn.yt_tnb + NORNELOR.khn.kt_lvl) / 2) * 100, "##0.000", 11) & "," &
                       StrTool.ValToStr(
                        (Draw_Dan.get_x_min() * 100) / 2, "##0.000", 11) & ");"
                sw.WriteLine(buf)
                buf = "// シーンに追加"
                sw.WriteLine(buf)
                buf = "scene.add(light);"
                sw.WriteLine(buf)




                buf = "light = new THREE.AmbientLight(0xFFFFFF);"
                sw.WriteLine(buf)
                buf = "light.intensity = 0.4; // 光の強さ"
                sw.WriteLine(buf)
                buf = "light.position.set(" & StrTool.ValToStr(1000, "##0.000", 11) & " ," &
                       StrTool.ValToStr(
                        ((NORNELOR.khn.yt_tnb + NORNELOR.khn.kt_lvl) / 2) * 100, "##0.000", 11) & "," &
                       StrTool.ValToStr(
                        (NORNELOR.khn.tn_hba * 100) / 2, "##0.000", 11) & ");"
                sw.WriteLine(buf)
                buf = "// シーンに追加"
                sw.WriteLine(buf)
                buf = "scene.add(light);"
                sw.WriteLine(buf)


                buf = "light = new THREE.AmbientLight(0xFFFFFF);"
                sw.WriteLine(buf)
                buf = "light.intensity = 0.1; // 光の強さ"
                sw.WriteLine(buf)
                buf = "light.position.set(" & StrTool.ValToStr(1000, "##0.000", 11) & " ," &
                       StrTool.ValToStr(
                        ((NORNELOR.khn.yt_tnb + NORNELOR.khn.kt_lvl) / 2) * 100, "##0.000", 11) & "," &
                       StrTool.ValToStr(
                        ((Draw_Dan.get_x_max() + NORNELOR.khn.tn_hba) * 100) / 2, "##0.000", 11) & ");"
                sw.WriteLine(buf)
                buf = "// シーンに追加"
                sw.WriteLine(buf)
                buf = "scene.add(light);"
                sw.WriteLine(buf)


                buf = "// 平行光源"
                sw.WriteLine(buf)
                buf = "light = new THREE.DirectionalLight(0xFFFFFF);"
                sw.WriteLine(buf)
                buf = "light.intensity = 0.4; // 光の強さ"
                sw.WriteLine(buf)
                ' The two directional lights sit at x = −100 and x = 2100, just outside the
                ' 0..2000 extrusion depth. Their z values lie 100 beyond x_min × 100 and x_max ×
                ' 100 respectively, so each lights the model from its own side.
                buf = "light.position.set(" & StrTool.ValToStr(-100, "##0.000", 11) & " ," &
                       StrTool.ValToStr(
                        ((NORNELOR.khn.yt_tnb + NORNELOR.khn.kt_lvl) / 2) * 100, "##0.000", 11) & "," &
                       StrTool.ValToStr(
                        ((Draw_Dan.get_x_min() * 100) - 100), "##0.000", 11) & ");"
                sw.WriteLine(buf)
                buf = "// シーンに追加"
                sw.WriteLine(buf)
                buf = "scene.add(light);"
                sw.WriteLine(buf)

                buf = "// 平行光源"
                sw.WriteLine(buf)
                buf = "light = new THREE.DirectionalLight(0xFFFFFF);"
                sw.WriteLine(buf)
                buf = "light.intensity = 0.4; // 光の強さ"
                sw.WriteLine(buf)
                buf = "light.position.set(" & StrTool.ValToStr(2100, "##0.000", 11) & " ," &
                       StrTool.ValToStr(
                        ((NORNELOR.khn.yt_tnb + NORNELOR.khn.kt_lvl) / 2) * 100, "##0.000", 11) & "," &
                       StrTool.ValToStr(
                        ((Draw_Dan.get_x_max() * 100) + 100), "##0.000", 11) & ");"
                sw.WriteLine(buf)
                buf = "// シーンに追加"
                sw.WriteLine(buf)
                buf = "scene.add(light);"
                sw.WriteLine(buf)

                ' tick is called before its definition appears, which works because function
                ' declarations are hoisted within init. Each call updates the controls, renders,
                ' and schedules the next frame.
                buf = "tick();// 初回実行"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "function tick() {"
                sw.WriteLine(buf)
                buf = "controls.update();"
                sw.WriteLine(buf)
                buf = "// レンダリング"
                sw.WriteLine(buf)
                buf = "renderer.render(scene, camera);"
                sw.WriteLine(buf)
                buf = "requestAnimationFrame(tick);"
                sw.WriteLine(buf)
                buf = "  }"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "  // 初期化のために実行"
                sw.WriteLine(buf)
                ' This call runs once so the renderer size and the camera aspect match the window
                ' before the resize listener takes over.
                buf = "  onResize();"
                sw.WriteLine(buf)
                buf = "  // リサイズイベント発生時に実行"
                sw.WriteLine(buf)
                buf = "  window.addEventListener('resize', onResize);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "  function onResize() {"
                sw.WriteLine(buf)
                buf = "    // サイズを取得"
                sw.WriteLine(buf)
                buf = "    const width = window.innerWidth;"
                sw.WriteLine(buf)
                buf = "    const height = window.innerHeight;"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "    // レンダラーのサイズを調整する"
                sw.WriteLine(buf)
                buf = "    renderer.setPixelRatio(window.devicePixelRatio);"
                sw.WriteLine(buf)
                buf = "    renderer.setSize(width, height);"
                sw.WriteLine(buf)
                buf = ""
                sw.WriteLine(buf)
                buf = "    // カメラのアスペクト比を正す"
                sw.WriteLine(buf)
                ' After changing the aspect, updateProjectionMatrix must be called for the camera
                ' to use it.
                buf = "    camera.aspect = width / height;"
                sw.WriteLine(buf)
                buf = "    camera.updateProjectionMatrix();"
                sw.WriteLine(buf)
                buf = "  }"
                sw.WriteLine(buf)
                buf = "}"
                sw.WriteLine(buf)


            End Using
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace, unlike Throw
            ' ex.
            Throw
        End Try
        ' This line is reached only when every WriteLine succeeded and the writer was disposed.
        Return 0
    End Function

End Module
