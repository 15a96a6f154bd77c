CREATE TABLE [dbo].[C_Curso] (
    [PK_Curso] INTEGER PRIMARY KEY,
    [Nome] NVARCHAR(255),
    [AnoInicial] INT,
    [Duracao] INT,
    [FK_SistemaEnsino] INT,
    [FK_NivelEnsino] INT,
    [AreaFormacaoUFCD] INT,
    [CodigoReferenciaUFCD] NVARCHAR(50),
    [CursoOficial] BIT,
    [CodigoInternoCurso] INT,
    [CursoComUC] BIT
)

CREATE TABLE [dbo].[C_Cursos_UFCD_Profissional] (
    [PK_Curso_UFCD_Profissional] INTEGER PRIMARY KEY,
    [CodigoUFCD] NVARCHAR(50),
    [UFCD] NVARCHAR(500),
    [CargaHorariaUnidade] INT,
    [CodigoReferencia] NVARCHAR(50),
    [CodigoArea] NVARCHAR(50),
    [Area] NVARCHAR(255),
    [Referencial] NVARCHAR(255),
    [NivelQNQ] NVARCHAR(50),
    [NivelQEQ] NVARCHAR(50),
    [Componente] NVARCHAR(100),
    [Sigla] NVARCHAR(50),
    [CreatedOn] DATETIME,
    [CreatedBy] NVARCHAR(100),
    [ModifiedOn] DATETIME,
    [ModifiedBy] NVARCHAR(100),
    [UC] BIT,
    [PontosDeCredito] DECIMAL(6, 2)
)

CREATE TABLE [dbo].[C_ModuloCurricular] (
    [PK_ModuloCurricular] INTEGER PRIMARY KEY,
    [CodigoInterno] INT,
    [Designacao] NVARCHAR(500),
    [ModifiedOn] DATETIME,
    [ModifiedBy] NVARCHAR(100)
)
