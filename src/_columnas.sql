CREATE TABLE _columnas (tabla text, columna text);
