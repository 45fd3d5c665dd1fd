-- Tables of the servidorve database, as the model in servidor.csdl, .ssdl and .msl maps them.

CREATE TABLE IF NOT EXISTS `constantesc` (
  `CGR` VARCHAR(255) NULL,
  `DES` VARCHAR(255) NULL,
  `TIP` VARCHAR(255) NULL,
  `id` INT NOT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `usuarios` (
  `Codigo` VARCHAR(255) NOT NULL,
  `Nombre` VARCHAR(255) NULL,
  `Grupo` VARCHAR(255) NULL,
  `Clave_Acceso` VARCHAR(255) NULL,
  PRIMARY KEY (`Codigo`)
);

CREATE TABLE IF NOT EXISTS `grupos` (
  `Grupo` VARCHAR(255) NOT NULL,
  `Descripcion` VARCHAR(255) NULL,
  PRIMARY KEY (`Grupo`)
);

CREATE TABLE IF NOT EXISTS `excusu` (
  `NLI` INT NOT NULL,
  `Codigo_Usuario` VARCHAR(255) NULL,
  `Nombre` VARCHAR(255) NULL,
  `Tipo` VARCHAR(255) NULL,
  `Denegar_Eliminaciones` TINYINT(1) NOT NULL,
  `Denegar_Modificaciones` TINYINT(1) NOT NULL,
  `Denegar_Almacenamientos` TINYINT(1) NOT NULL,
  `Denegar_Visualizacion` TINYINT(1) NOT NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `excgru` (
  `NLI` INT NOT NULL,
  `Codigo_Grupo` VARCHAR(255) NULL,
  `Nombre` VARCHAR(255) NULL,
  `Tipo` VARCHAR(255) NULL,
  `Denegar_Eliminaciones` TINYINT(1) NOT NULL,
  `Denegar_Modificaciones` TINYINT(1) NOT NULL,
  `Denegar_Almacenamientos` TINYINT(1) NOT NULL,
  `Denegar_Visualizacion` TINYINT(1) NOT NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `constantesl` (
  `NLI` INT NOT NULL,
  `COD` VARCHAR(255) NULL,
  `CGR` VARCHAR(255) NULL,
  `DES` VARCHAR(255) NULL,
  `VAA` VARCHAR(255) NULL,
  `VAN` DOUBLE NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `entidades` (
  `Codigo` VARCHAR(255) NOT NULL,
  `Tipo` VARCHAR(255) NULL,
  `Numero_Colegiado` VARCHAR(255) NULL,
  `NIF` VARCHAR(255) NULL,
  `Apellidos` VARCHAR(255) NULL,
  `Nombre` VARCHAR(255) NULL,
  `Observaciones` LONGTEXT NULL,
  `Ult_Fec_Cert_Presencial` DATETIME NULL,
  PRIMARY KEY (`Codigo`)
);

CREATE TABLE IF NOT EXISTS `certificados` (
  `NLI` INT NOT NULL,
  `Codigo` VARCHAR(255) NULL,
  `DNI` VARCHAR(255) NULL,
  `Numero_Personal` VARCHAR(255) NULL,
  `Nombre` VARCHAR(255) NULL,
  `Apellidos` VARCHAR(255) NULL,
  `Login_Expendedor` VARCHAR(255) NULL,
  `Ip_Expendedor` VARCHAR(255) NULL,
  `Tipo` VARCHAR(255) NULL,
  `Titulo` VARCHAR(255) NULL,
  `Tipo_Contenido` VARCHAR(255) NULL,
  `CERT_ID` VARCHAR(255) NULL,
  `CERT_ID_Relacionado` VARCHAR(255) NULL,
  `Fecha_Validez` DATETIME NULL,
  `Fecha_Creacion` DATETIME NULL,
  `Fecha_Caducidad` DATETIME NULL,
  `Fecha_Peticion_Revocacion` DATETIME NULL,
  `Fecha_Revocacion` DATETIME NULL,
  `Causa_Revocacion` VARCHAR(255) NULL,
  `Observaciones` LONGTEXT NULL,
  `Contenedor_Claves` LONGBLOB NULL,
  `Fecha_Aviso_Caducidad` DATETIME NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `certificaciones` (
  `id` INT NOT NULL,
  `CIF` VARCHAR(255) NULL,
  `Nombre_Fichero` VARCHAR(255) NULL,
  `Clave_Recuperacion` VARCHAR(255) NULL,
  `Fecha_Emision` DATETIME NULL,
  `Fecha_Caducidad` DATETIME NULL,
  `Numero_Registro_Salida` VARCHAR(255) NULL,
  `CertID_Firmante` VARCHAR(255) NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `revocaciones` (
  `Numero_Revocacion` VARCHAR(255) NOT NULL,
  `CERT_ID` VARCHAR(255) NULL,
  `Fecha_Peticion_Revocacion` DATETIME NULL,
  `Fecha_Publicacion_CRL` DATETIME NULL,
  `Tipo` VARCHAR(255) NULL,
  `Causa` VARCHAR(255) NULL,
  `Observaciones` LONGTEXT NULL,
  PRIMARY KEY (`Numero_Revocacion`)
);

CREATE TABLE IF NOT EXISTS `crl` (
  `NLI` INT NOT NULL,
  `Codigo` VARCHAR(255) NULL,
  `CERT_ID` VARCHAR(255) NULL,
  `Titulo` VARCHAR(255) NULL,
  `Tipo_Contenido` VARCHAR(255) NULL,
  `Numero_CRL` INT NULL,
  `Contenedor_CRL` LONGBLOB NULL,
  `Fecha_Creacion` DATETIME NULL,
  `Fecha_Proxima_Actualizacion` DATETIME NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `historicoencadenamiento` (
  `Numero_Serie` INT NOT NULL,
  `Nombre_Fichero` VARCHAR(255) NULL,
  `Fecha_Archivo` DATETIME NULL,
  `Hash` VARCHAR(255) NULL,
  `Numero_Serie_Anterior` INT NULL,
  `Nombre_Fichero_Anterior` VARCHAR(255) NULL,
  `Fecha_Archivo_Anterior` DATETIME NULL,
  `Hash_Anterior` VARCHAR(255) NULL,
  `Algoritmo_Hash` VARCHAR(255) NULL,
  `Algoritmo_Encadenamiento` VARCHAR(255) NULL,
  `Fecha_Ultima_Comprobacion` DATETIME NULL,
  PRIMARY KEY (`Numero_Serie`)
);

CREATE TABLE IF NOT EXISTS `enumeraciones` (
  `idenumeracion` INT NOT NULL,
  `grupo` VARCHAR(255) NULL,
  `Codigo` VARCHAR(255) NULL,
  `descripcion` VARCHAR(255) NOT NULL,
  `ValorAlfabetico1` VARCHAR(255) NULL,
  `ValorAlfabetico2` VARCHAR(255) NULL,
  `ValorNumerico1` DOUBLE NULL,
  `ValorNumerico2` DOUBLE NULL,
  `orden` INT NULL,
  `oculto` TINYINT(1) NOT NULL,
  `ValorAlfabetico3` VARCHAR(255) NULL,
  `ValorAlfabetico4` VARCHAR(255) NULL,
  `ValorAlfabeticoLargo` LONGTEXT NULL,
  PRIMARY KEY (`idenumeracion`)
);

CREATE TABLE IF NOT EXISTS `ficheros` (
  `idFichero` INT NOT NULL,
  `Descripcion` VARCHAR(255) NULL,
  `Fecha` DATETIME NULL,
  `idTipo` INT NULL,
  `Observaciones` LONGTEXT NULL,
  `Fichero` LONGBLOB NULL,
  `NombreFichero` VARCHAR(255) NULL,
  PRIMARY KEY (`idFichero`),
  FOREIGN KEY (`idTipo`) REFERENCES `enumeraciones` (`idenumeracion`)
);

CREATE TABLE IF NOT EXISTS `facturas` (
  `idFacturas` INT NOT NULL,
  `NumeroFactura` VARCHAR(255) NOT NULL,
  `TipoFactura` VARCHAR(255) NOT NULL,
  `FechaFactura` DATETIME NOT NULL,
  `NIF` VARCHAR(255) NOT NULL,
  `FacturaXML` LONGTEXT NOT NULL,
  `idFichero` INT NOT NULL,
  `NumeroControl` DOUBLE NULL,
  `Traspasada` INT NULL,
  PRIMARY KEY (`idFacturas`),
  FOREIGN KEY (`idFichero`) REFERENCES `ficheros` (`idFichero`)
);

CREATE TABLE IF NOT EXISTS `documentacionadjunta` (
  `idDocumentacionAdjunta` INT NOT NULL,
  `Codigo` VARCHAR(255) NULL,
  `Fichero` LONGTEXT NULL,
  PRIMARY KEY (`idDocumentacionAdjunta`)
);

CREATE TABLE IF NOT EXISTS `ficherosfirmadoscoas` (
  `NLI` INT NOT NULL,
  `Nombre_Fichero` VARCHAR(255) NULL,
  `Tipo_Fichero` VARCHAR(255) NULL,
  `Numero_Proyecto` VARCHAR(255) NULL,
  `Numero_Proyecto_Documento` VARCHAR(255) NULL,
  `Numero_Expediente` VARCHAR(255) NULL,
  `Numero_Expediente_Documento` VARCHAR(255) NULL,
  `Numero_Documento` VARCHAR(255) NULL,
  `Fecha_Visado` DATETIME NULL,
  `Tipo_Documento` VARCHAR(255) NULL,
  `Descripcion_Trabajo` VARCHAR(255) NULL,
  `Tipo_Domicilio` VARCHAR(255) NULL,
  `Domicilio` VARCHAR(255) NULL,
  `Poblacion` VARCHAR(255) NULL,
  `Fecha_Anulacion` DATETIME NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `emails_obsoleto` (
  `idemail` INT NOT NULL,
  `ServidorSMT` VARCHAR(255) NULL,
  `Remitente` VARCHAR(255) NULL,
  `Destinatario` VARCHAR(255) NULL,
  `Copia` VARCHAR(255) NULL,
  `CopiaOculta` VARCHAR(255) NULL,
  `Asunto` VARCHAR(255) NULL,
  `Cuerpo` LONGTEXT NULL,
  `RutaFicheroAdjunto` VARCHAR(255) NULL,
  `CuentaCorreo` VARCHAR(255) NULL,
  `Puerto` INT NULL,
  `SSL` TINYINT(1) NULL,
  `FechaCreacion` DATETIME NULL,
  `FechaEnvio` DATETIME NULL,
  `FechaUltimoIntento` DATETIME NULL,
  `FechaAnulacion` DATETIME NULL,
  `FechaAvisoError` DATETIME NULL,
  PRIMARY KEY (`idemail`)
);

CREATE TABLE IF NOT EXISTS `ficherosadjuntosemails_obsoleto` (
  `idficherosadjunto` INT NOT NULL,
  `Ruta` VARCHAR(255) NULL,
  `idEmail` INT NULL,
  `NombreFichero` VARCHAR(255) NULL,
  `Fichero` LONGBLOB NULL,
  PRIMARY KEY (`idficherosadjunto`),
  FOREIGN KEY (`idEmail`) REFERENCES `emails_obsoleto` (`idemail`)
);

CREATE TABLE IF NOT EXISTS `cambioestados_obsoleto` (
  `id` INT NOT NULL,
  `Numero_Documento` VARCHAR(255) NULL,
  `Numero_Instalacion` VARCHAR(255) NULL,
  `Fecha_Peticion` DATETIME NULL,
  `Fecha_Comunicacion` DATETIME NULL,
  `Comunicado` TINYINT(1) NOT NULL,
  `Estado` VARCHAR(255) NULL,
  `Observaciones` LONGTEXT NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `documentosaimprimir_obsoleto` (
  `iddocumento` INT NOT NULL,
  `Descripcion` VARCHAR(255) NULL,
  `Tipo` VARCHAR(255) NULL,
  `RutaFichero` VARCHAR(255) NULL,
  `FechaCreacion` DATETIME NULL,
  `FechaImpresion` DATETIME NULL,
  PRIMARY KEY (`iddocumento`)
);

CREATE TABLE IF NOT EXISTS `documentosreservados_obsoleto` (
  `NLI` INT NOT NULL,
  `Numero_Reserva` VARCHAR(255) NULL,
  `Numero_Instalacion` VARCHAR(255) NULL,
  `Numero_Instalacion_Solicitadora` VARCHAR(255) NULL,
  `Numero_Trabajo` VARCHAR(255) NULL,
  `Trabajo` INT NULL,
  `NRL` VARCHAR(255) NULL,
  `Documento` INT NULL,
  `Fecha_Reserva` DATETIME NULL,
  `Codigo_Tipo_Documento` VARCHAR(255) NULL,
  `Tipo_Documento` VARCHAR(255) NULL,
  `Clase_Trabajo` VARCHAR(255) NULL,
  `Descripcion_Fases` VARCHAR(255) NULL,
  `Codigo_Postal` VARCHAR(255) NULL,
  `Provincia` VARCHAR(255) NULL,
  `Poblacion` VARCHAR(255) NULL,
  `Tipo_Domicilio` VARCHAR(255) NULL,
  `Domicilio` VARCHAR(255) NULL,
  `Ultimo_Envio` INT NULL,
  `Fecha_Ultima_Recepcion` DATETIME NULL,
  `Numero_Expediente_Documento` VARCHAR(255) NULL,
  `Fecha_Ultima_Comprobacion` DATETIME NULL,
  `Fecha_Anulacion` DATETIME NULL,
  `Fecha_Fallo_Pago` DATETIME NULL,
  `Referencia_Pago_Anticipado` VARCHAR(255) NULL,
  `Pago_Anticipado_1` DOUBLE NULL,
  `Pago_Anticipado_2` DOUBLE NULL,
  `Fecha_Pago_Anticipado_1` DATETIME NULL,
  `Fecha_Pago_Anticipado_2` DATETIME NULL,
  `Fecha_Comunicacion_HP_1` DATETIME NULL,
  `Fecha_Comunicacion_HP_2` DATETIME NULL,
  `NIF_Pago_1` VARCHAR(255) NULL,
  `NIF_Pago_2` VARCHAR(255) NULL,
  `Razon_Social_Pago_1` VARCHAR(255) NULL,
  `Razon_Social_Pago_2` VARCHAR(255) NULL,
  `Tipo_Pago_1` VARCHAR(255) NULL,
  `Tipo_Pago_2` VARCHAR(255) NULL,
  `Clave_Pago_1` VARCHAR(255) NULL,
  `Clave_Pago_2` VARCHAR(255) NULL,
  `CIFC_Pago_1` VARCHAR(255) NULL,
  `CIFC_Pago_2` VARCHAR(255) NULL,
  `Fecha_Comunicacion_Reserva_Papel` DATETIME NULL,
  `Importe_Gastos_Calculado_Cliente` DOUBLE NULL,
  `Importe_Gastos_Calculado_Servidor` DOUBLE NULL,
  `Numero_Paginas` INT NULL,
  `Password_Descarga` VARCHAR(255) NULL,
  `UltimoEnvioComunicadoAHP` TINYINT(1) NOT NULL,
  `VisadoUrgente` TINYINT(1) NOT NULL,
  `FechaUltimoEnvioComunicadoAHP` DATETIME NULL,
  `RespuestaUltimoEnvioComunicado` LONGTEXT NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `entidadesreconocidas_obsoleto` (
  `CIF` VARCHAR(255) NOT NULL,
  `Razon_Social` VARCHAR(255) NULL,
  `Domicilio` VARCHAR(255) NULL,
  `Codigo_Postal` VARCHAR(255) NULL,
  `Provincia` VARCHAR(255) NULL,
  `Poblacion` VARCHAR(255) NULL,
  `Telefono1` VARCHAR(255) NULL,
  `Telefono2` VARCHAR(255) NULL,
  `FAX` VARCHAR(255) NULL,
  `Email` VARCHAR(255) NULL,
  PRIMARY KEY (`CIF`)
);

CREATE TABLE IF NOT EXISTS `ficherosautorizados_obsoleto` (
  `id` INT NOT NULL,
  `id_Autorizacion` INT NULL,
  `Nombre_Fichero` VARCHAR(255) NULL,
  `sha1` VARCHAR(255) NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `firmantesficherosrecibidos_obsoleto` (
  `NLI` INT NOT NULL,
  `Nombre_Fichero` VARCHAR(255) NULL,
  `DNI` VARCHAR(255) NULL,
  `Numero_Colegiado` VARCHAR(255) NULL,
  `Ha_Firmado` TINYINT(1) NOT NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `instalaciones_obsoleto` (
  `Numero_Instalacion` VARCHAR(255) NOT NULL,
  `Numero_Colegiado` VARCHAR(255) NULL,
  `NIF` VARCHAR(255) NULL,
  `Identificador` VARCHAR(255) NULL,
  `Clave_Instalacion` VARCHAR(255) NULL,
  `Clave_Ftp` VARCHAR(255) NULL,
  `Apellidos` VARCHAR(255) NULL,
  `Nombre` VARCHAR(255) NULL,
  `Versiones` VARCHAR(255) NULL,
  `Activada` TINYINT(1) NOT NULL,
  `Version_BDInstalacion` VARCHAR(255) NULL,
  `Version_CRL` VARCHAR(255) NULL,
  `Version_BDPrincipal` VARCHAR(255) NULL,
  `Version_Programa_Cliente` VARCHAR(255) NULL,
  `Framework` VARCHAR(255) NULL,
  `Fecha_Actualizacion` DATETIME NULL,
  `Fecha_Entrega` DATETIME NULL,
  PRIMARY KEY (`Numero_Instalacion`)
);

CREATE TABLE IF NOT EXISTS `organismosasociados_obsoleto` (
  `id` INT NOT NULL,
  `Nombre` VARCHAR(255) NOT NULL,
  `Clave` VARCHAR(255) NULL,
  PRIMARY KEY (`id`)
);

CREATE TABLE IF NOT EXISTS `sucesos_obsoleto` (
  `NLI` INT NOT NULL,
  `Fecha` DATETIME NULL,
  `Tipo` VARCHAR(255) NULL,
  `Mensaje` LONGTEXT NULL,
  PRIMARY KEY (`NLI`)
);

CREATE TABLE IF NOT EXISTS `trabajosreservados_obsoleto` (
  `NLI` INT NOT NULL,
  `Numero_Reserva` VARCHAR(255) NULL,
  `Numero_Instalacion` VARCHAR(255) NULL,
  `Numero_Instalacion_Solicitadora` VARCHAR(255) NULL,
  `Numero_Trabajo` VARCHAR(255) NULL,
  `Trabajo` INT NOT NULL,
  `Fecha_Reserva` DATETIME NULL,
  `Tipo_Actuacion` VARCHAR(255) NULL,
  `Grupo_Trabajo` VARCHAR(255) NULL,
  PRIMARY KEY (`NLI`)
);
