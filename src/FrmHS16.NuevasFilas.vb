' Builds the fixed inspection checklist for the form by filling the APPCCDataSet.HS16 table, one
' DataRow per item. NuevasFilas creates each row detached with NewHS16Row, sets Codigo,
' Satisfactorio, NecesitaA and Detalle, and then appends it with Rows.Add. Rows therefore land in
' the table in the order written, in nine consecutive blocks keyed by CodHS161 through CodHS169.
' The table belongs to the form's shared APPCCDataSet, and nothing here clears or inspects it
' first, so each call appends another full set of 67 rows.
Partial Public Class FrmHS16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends the whole checklist in one pass, with no loop and no data source other than the
    ''' literals below. Because existing rows are never checked, the table must be empty before the
    ''' call to hold exactly one copy of the list. A second call would add 67 more rows with the
    ''' same codes and texts. The method returns nothing, so callers see the result only through
    ''' APPCCDataSet.HS16 and whatever is bound to it.
    ''' </summary>
    Private Sub NuevasFilas()
        ' One variable is reused for every row, and each NewHS16Row call replaces the reference.
        ' The previous row is not lost, because Rows.Add has already placed it in the table.
        Dim fila As APPCCDataSet1.HS16Row

        ' NewHS16Row returns a row with the table's columns and their default values, but the row
        ' is not yet in the table. Edits made to it here stay outside Rows until Add is called.
        fila = APPCCDataSet.HS16.NewHS16Row
        ' Setting False records the item as not yet passed. Every row in the method starts this
        ' way, so each item needs an explicit check before it counts as satisfactory.
        fila.Satisfactorio = False
        ' Storing an empty string instead of leaving DBNull means the typed NecesitaA property can
        ' be read later without a StrongTypingException.
        fila.NecesitaA = ""
        ' Codigo is the only value that links a row to its group; the six rows in this first block
        ' all take CodHS161.
        fila.Codigo = CodHS161
        fila.Detalle = "Las instalaciones eléctricas están mantenidas adecuadamente, iluminan la planta."
        ' Rows.Add attaches the row at the end of Rows with RowState Added, so a later adapter
        ' update would treat it as a new record. Add throws if the row breaks a constraint defined
        ' on the table, and in that case the rows added before it stay in place.
        APPCCDataSet.HS16.Rows.Add(fila)

        fila = APPCCDataSet.HS16.NewHS16Row
        ' From here on Codigo is assigned before Satisfactorio. The order of these assignments
        ' does not change the stored row, because all of them happen before Add.
        fila.Codigo = CodHS161
        ' Satisfactorio starts False even for items whose Detalle describes a condition that
        ' should be absent. The method gives every item the same starting values, whatever its
        ' wording.
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Existencia animales en el interior de la planta."
        APPCCDataSet.HS16.Rows.Add(fila)
        ' Rows within a block differ only in Detalle. To add an item, copy this five-line pattern
        ' inside the block whose code it belongs to, so the new row sits among its group in table
        ' order.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS161
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las vías de acceso están limpias y bien mantenidas, (mallas, cortinas)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS161
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "La zona de desperdicio se encuentra limpia y la basura está en bolsas plásticas y recipiente con tapa."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS161
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los alrededores se encuentran limpios, sin acumulación de basura y tierra."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS161
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las áreas o ambientes se encuentran cerradas o con mallas para evitar la presencia de insectos o protegido con el ingreso de posibles agentes contaminantes (ventanas y puertas)."
        APPCCDataSet.HS16.Rows.Add(fila)


        ' Second block: eleven rows share CodHS162, the largest group in the method.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los baños se limpian y desinfectan diariamente."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los lavaderos poseen jabón, secador eléctrico o papel toalla."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los vestuarios se encuentran limpios."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los tachos de basura están con bolsas plástica y con tapa son eliminados constantemente."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los baños se encuentran bien mantenidos (todo funciona correctamente) (aparatos sanitarios, accesorios y ambiente en general)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        ' The trailing space is stored as part of Detalle, so any exact string match against this
        ' text must include it.
        fila.Detalle = "Las duchas cuentan con cortina y jabones "
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los operarios al hacer uso de los servicios higiénicos aplican las normas de BPM."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        ' This item and the two that follow are independent rows; no code here counts staff or
        ' compares the ratios in their text.
        fila.Detalle = "Es adecuada la relación de aparatos sanitarios con respecto al numero de personal y genero (mujeres y hombres)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        ' Example: for a staff of 12, this method computes nothing, and it is left to whoever
        ' fills the checklist to judge the 10-to-24 row rather than this one. Both rows start
        ' unchecked regardless.
        fila.Detalle = "De 1 a 9 personas: 1 inodoro; 2 lavatorios, 1 ducha y 1 urinario."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        ' Like the shower item above, this Detalle keeps a trailing space in the stored value.
        fila.Detalle = "De 10 a 24 personas: 2 inodoros, 4 lavatorios, 1 ducha y 1 urinario "
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS162
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Existen avisos que indiquen la obligación de lavarse las manos después de hacer uso de los servicios higiénicos."
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Third block: four rows share CodHS163, the smallest group.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS163
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los techos, paredes, pisos y puertas son relacionados ante cualquier rajadura o desnivel."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS163
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las parihuelas se encuentran en buen estado, sin roturas clavos o astillas."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS163
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Hay presencia de algún material que sirva de refugio de plagas."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS163
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las instalaciones eléctricas están mantenidas adecuadamente, (fluorescentes, interruptores, protectores, etc.)"
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Fourth block: seven rows share CodHS164.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizó la correcta y desinfección del tanque de filtro en periodos establecidos."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        ' The 0.5 to 1.5 ppm range exists only as text in Detalle. Nothing in this method reads,
        ' stores or validates a chlorine measurement.
        fila.Detalle = "El nivel de cloro libre residual del agua para limpieza y desinfección de áreas de procedimiento, utensilios e higiene personal está entre 0.5 ppm, y 1.5 ppm."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Existen estancamiento de agua cerca de la zona de procedimiento."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Todo material de limpieza esta rotulado para su identificación y son manejados correctamente."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las condiciones de almacenamiento de agua son adecuadas."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los depósitos (cisterna y/o tanques) se encuentran en buen estado de mantenimiento."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS164
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las instalaciones de suministro de agua y desagüe son mantenidos en buen estado."
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Fifth block: seven rows share CodHS165.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los almacenes son cerrados y protegidos del ingreso de posibles contaminantes."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los almacenes se encuentran en correcto de limpieza y desinfección (techos, paredes, pisos) y son de fácil limpieza"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los productos están sobre parihuelas y apilados correctamente y cumplen con las distancias establecidas."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Rotación de productos es correcta (PEPS)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los almacenes están bien mantenidos sin señales de infección (insectos y roedores)."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los materiales de empaque y embalaje se encuentran almacenados adecuadamente."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS165
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "En el momento de la materia prima o insumos cuentan con un número certificado de adaptación, R, P /F V y los empaques presentarán roturas."
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Sixth block: eight rows share CodHS166.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los operarios están bien capacitados para realizar su labor. (Ejm. En buenas prácticas de manufactura / en CCP / en Plan HCCP)."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los operarios están correctamente uniformados por área."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El personal usa joyas, vendajes o padecen alguna enfermedad, infecciosa o heridas abiertas que pueden contaminar el producto."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los operarios se lavan las manos después de usar los servicios higiénicos."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Existen buenos hábitos de higiene personal."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los operarios tienen carnet sanitario actualizado."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Esta refringido el trámite de las personas dentro de la planta para evitar la contaminación cruzada."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS166
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El personal que conforme el equipo HACCP están capacitados."
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Seventh block: nine rows share CodHS167.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo limpieza y desinfección de la balanza al final del turno."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo limpieza y desinfección de la amasadora – mezcladora y máquina divisora al final del turno"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Utensilios están limpios y desinfectados, puestos en su lugar"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "La zona de mezclado y sobado y divisora limpia ( techos paredes, ventanas y pisos)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los puntos de luz están protegidos con pantallas que se encuentran en buen estado"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo limpieza y desinfección del tamizador vibratorio al final del turno"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El área esta protegido contra posibles agentes contaminantes"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "La ventilación es adecuada y evita la formación de condensaciones"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS167
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El operario durante su trabajo aplica las normas BPM"
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Eighth block: six rows share CodHS168.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo limpieza del horno al final del turno"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo la limpieza de los carritos porta bandejas al final del turno"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "La zona esta limpia ( techos, paredes, ventanas y pisos)"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los puntos luz están protegidos con pantallas que se encuentran en buen estado."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Las bandejas de horneado se encuentran en buen estado de mantenimiento e higiene y están adecuadamente almacenadas"
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS168
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se observo durante el trabajo la aplicación de BPM de parte de personal"
        APPCCDataSet.HS16.Rows.Add(fila)

        ' Ninth and last block: nine rows share CodHS169. The running totals after the earlier
        ' blocks are 6, 17, 21, 28, 35, 43, 52 and 58, and this block brings the method to 67
        ' rows.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Cuentan con insectocutores u no esta ubicado sobre el producto expuesto."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizo la limpieza y desinfección de la máquina empacadora."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Se realizó la limpieza de las mesas de acero al final del turno."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los utensilios están limpios y desinfectantes, puestos es su lugar."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "La zona se encuentra limpia (techos, paredes, ventanas y pisos)."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Los puntos de luz están protegidos con pantallas que se encuentran en buen estado."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El operario durante su trabajo aplica los BPM."
        APPCCDataSet.HS16.Rows.Add(fila)
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "Este paso se encuentra en buenas condiciones de mantenimiento e higiene y asegura que el producto no puede expuesto. Contaminando externa o cruzadas."
        APPCCDataSet.HS16.Rows.Add(fila)
        ' This is the last row added. After it, the table holds the complete checklist in block
        ' order, every item unchecked and with an empty NecesitaA.
        fila = APPCCDataSet.HS16.NewHS16Row
        fila.Codigo = CodHS169
        fila.Satisfactorio = False
        fila.NecesitaA = ""
        fila.Detalle = "El ambiente es cerrado y protegido del ingreso de posibles contaminantes."
        APPCCDataSet.HS16.Rows.Add(fila)
    End Sub
End Class
