-- The tables that Inspection Viewer reads and writes, in their plainest form.
CREATE TABLE uInspectionInstructions (
    uabPartID NVARCHAR(20),
    uabJobOperationID INT,
    uabDim1 NVARCHAR(255),
    uabDim2 NVARCHAR(255),
    uabDim3 NVARCHAR(255),
    uabDim4 NVARCHAR(255),
    uabFrequency NVARCHAR(50),
    uabRev NVARCHAR(10),
    uabRevDate DATETIME,
    uabJobID NVARCHAR(20),
    uabUniqueID UNIQUEIDENTIFIER
);

CREATE TABLE uInspectionResults (
    uaaDimension1 NVARCHAR(50),
    uaaDimension2 NVARCHAR(50),
    uaaDimension3 NVARCHAR(50),
    uaaDimension4 NVARCHAR(50),
    uaaPartID NVARCHAR(20),
    uaaJobOperationID NVARCHAR(20),
    uaaJobID NVARCHAR(20),
    uaaCreatedDate DATETIME,
    uaaEmployeeID NVARCHAR(20),
    uaaRev NVARCHAR(10)
);

CREATE TABLE PartOperations (
    imoMethodID NVARCHAR(20),
    imoMethodRevisionID NVARCHAR(10),
    imoMethodOperationID INT,
    imoDocuments NVARCHAR(255)
);

CREATE TABLE DocumentLinks (
    xalDocumentLinkID INT,
    xalFileName NVARCHAR(255),
    xalType NVARCHAR(10)
);

CREATE TABLE JobAssemblies (
    jmaJobID NVARCHAR(20),
    jmaJobAssemblyID INT,
    jmaPartID NVARCHAR(20)
);
