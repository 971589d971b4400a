CREATE TABLE [dbo].[Clientes] (
    [id]       INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [nome]     NVARCHAR (100) NULL,
    [endereco] NVARCHAR (200) NULL,
    [cep]      NVARCHAR (10)  NULL,
    [cidade]   NVARCHAR (100) NULL,
    [celular]  NVARCHAR (20)  NULL,
    [telefone] NVARCHAR (20)  NULL,
    [email]    NVARCHAR (100) NULL,
    [contato]  NVARCHAR (100) NULL,
    [obs]      NVARCHAR (1000) NULL
);
