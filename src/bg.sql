-- Esquema y primeras filas de bg.mdb; la compilación crea el fichero a partir de este texto.
create table datos_generales (fecha_uso_primera_vez text, licencia_adquirida text);
create table configuracion (tiempo_antes_comienzo integer, tiempo_entre_bolas integer, sonido text,
    color_casilla_bingo integer, avisar_premio text, jugar_series_pc text, jugar_dinero text,
    dinero_jugado numeric, porcentaje_linea integer, id_ultima_serie_jugada integer);
create table series (id_serie integer primary key autoincrement, nombre_serie text);
create table numeros_cartones (id_serie integer, numero_carton integer,
    casilla1 integer, casilla2 integer, casilla3 integer, casilla4 integer, casilla5 integer,
    casilla6 integer, casilla7 integer, casilla8 integer, casilla9 integer, casilla10 integer,
    casilla11 integer, casilla12 integer, casilla13 integer, casilla14 integer, casilla15 integer,
    casilla16 integer, casilla17 integer, casilla18 integer, casilla19 integer, casilla20 integer,
    casilla21 integer, casilla22 integer, casilla23 integer, casilla24 integer, casilla25 integer,
    casilla26 integer, casilla27 integer);
create table cartones_favoritos (id_serie integer, carton integer);
insert into datos_generales (fecha_uso_primera_vez, licencia_adquirida) values (null, '');
insert into configuracion values (5, 5, 'S', -7876870, 'N', 'N', 'N', 0, 30, 0);
