-- The materials database: sqlite3 materials.db < materials.sql
CREATE TABLE materials (
    material_id INTEGER PRIMARY KEY AUTOINCREMENT,
    material_name VARCHAR(255),
    material_info VARCHAR(255)
);

CREATE TABLE Product (
    TubeID INTEGER NOT NULL REFERENCES materials (material_id),
    CapID INTEGER NOT NULL REFERENCES materials (material_id),
    PRIMARY KEY (TubeID, CapID)
);

CREATE VIEW FullInfo AS
SELECT Tube.material_name AS Tube_m_name, Tube.material_info AS Tube_m_info, Tube.material_id AS Tube_m_id,
       Cap.material_id AS Cap_m_id, Cap.material_name AS Cap_m_name, Cap.material_info AS Cap_m_info,
       Product.TubeID AS TubeID, Product.CapID AS CapID
FROM Product
LEFT JOIN materials AS Tube ON Tube.material_id = Product.TubeID
LEFT JOIN materials AS Cap ON Cap.material_id = Product.CapID;
