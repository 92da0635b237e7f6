-- STAND-IN, NOT NORLEVIA: the views, procedures and functions of a stand-in Norlevia database,
-- written from what NorlaZo's callers send and read (usrMainDataFileUpdate.3-.6,
-- usrMainNorleviaUpgrade, General). Each does its plain work on the tables. SqlServerStandIn.exe
-- /makedb runs this file, batch by batch (GO), after it has made the tables.
-- Language elements: LE_TypeID 1 versions, 2 products, 3 categories, 4 attributes, 5 options,
-- 6 option groups, 9 shipping methods, 14 attribute values; LE_FieldID 1 name, 2 description,
-- 7 strapline.

CREATE VIEW vNorleviaTypeCategories AS
SELECT c.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS CAT_Name, d.LE_Value AS CAT_Desc
FROM tblNorleviaCategories c
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 3 AND n.LE_FieldID = 1 AND n.LE_ParentID = c.CAT_ID
LEFT JOIN tblNorleviaLanguageElements d ON d.LE_TypeID = 3 AND d.LE_FieldID = 2 AND d.LE_ParentID = c.CAT_ID AND d.LE_LanguageID = n.LE_LanguageID
GO
CREATE VIEW vNorleviaTypeProducts AS
SELECT p.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS P_Name, d.LE_Value AS P_Desc, s.LE_Value AS P_StrapLine
FROM tblNorleviaProducts p
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 2 AND n.LE_FieldID = 1 AND n.LE_ParentID = p.P_ID
LEFT JOIN tblNorleviaLanguageElements d ON d.LE_TypeID = 2 AND d.LE_FieldID = 2 AND d.LE_ParentID = p.P_ID AND d.LE_LanguageID = n.LE_LanguageID
LEFT JOIN tblNorleviaLanguageElements s ON s.LE_TypeID = 2 AND s.LE_FieldID = 7 AND s.LE_ParentID = p.P_ID AND s.LE_LanguageID = n.LE_LanguageID
GO
CREATE VIEW vNorleviaTypeAttributes AS
SELECT a.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS ATTRIB_Name
FROM tblNorleviaAttributes a
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 4 AND n.LE_FieldID = 1 AND n.LE_ParentID = a.ATTRIB_ID
GO
CREATE VIEW vNorleviaTypeOptionGroups AS
SELECT g.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS OPTG_Name, d.LE_Value AS OPTG_Desc
FROM tblNorleviaOptionGroups g
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 6 AND n.LE_FieldID = 1 AND n.LE_ParentID = g.OPTG_ID
LEFT JOIN tblNorleviaLanguageElements d ON d.LE_TypeID = 6 AND d.LE_FieldID = 2 AND d.LE_ParentID = g.OPTG_ID AND d.LE_LanguageID = n.LE_LanguageID
GO
CREATE VIEW vNorleviaTypeOptions AS
SELECT o.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS OPT_Name
FROM tblNorleviaOptions o
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 5 AND n.LE_FieldID = 1 AND n.LE_ParentID = o.OPT_ID
GO
CREATE VIEW vNorleviaTypeShippingMethods AS
SELECT m.*, n.LE_LanguageID AS LANG_ID, n.LE_Value AS SM_Name
FROM tblNorleviaShippingMethods m
INNER JOIN tblNorleviaLanguageElements n ON n.LE_TypeID = 9 AND n.LE_FieldID = 1 AND n.LE_ParentID = m.SM_ID
GO

-- The stand-in database has no triggers of its own, so there is nothing to switch.
CREATE PROCEDURE _spNorleviaDB_DisableAllTriggers AS
RETURN 0
GO
CREATE PROCEDURE _spNorleviaDB_EnableAllTriggers AS
RETURN 0
GO

CREATE PROCEDURE _spNorleviaCategories_Add
    @NewCAT_ID int OUTPUT, @CAT_Live bit, @CAT_ProductDisplayType nvarchar(1), @CAT_SubCatDisplayType nvarchar(1),
    @CAT_OrderProductsBy nvarchar(50), @CAT_ProductsSortDirection nvarchar(1), @CAT_CustomerGroupID smallint = NULL,
    @CAT_OrderCategoriesBy nvarchar(50) = NULL, @CAT_CategoriesSortDirection nvarchar(1) = NULL
AS
BEGIN
    INSERT INTO tblNorleviaCategories (CAT_Live, CAT_ProductDisplayType, CAT_SubCatDisplayType, CAT_OrderProductsBy,
        CAT_ProductsSortDirection, CAT_CustomerGroupID, CAT_OrderCategoriesBy, CAT_CategoriesSortDirection)
    VALUES (@CAT_Live, @CAT_ProductDisplayType, @CAT_SubCatDisplayType, @CAT_OrderProductsBy,
        @CAT_ProductsSortDirection, @CAT_CustomerGroupID, @CAT_OrderCategoriesBy, @CAT_CategoriesSortDirection)
    SET @NewCAT_ID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaCategories_Update
    @CAT_ID int, @CAT_Live bit, @CAT_ProductDisplayType nvarchar(1), @CAT_SubCatDisplayType nvarchar(1),
    @CAT_OrderProductsBy nvarchar(50), @CAT_ProductsSortDirection nvarchar(1), @CAT_CustomerGroupID smallint = NULL,
    @CAT_OrderCategoriesBy nvarchar(50) = NULL, @CAT_CategoriesSortDirection nvarchar(1) = NULL
AS
UPDATE tblNorleviaCategories SET CAT_Live = @CAT_Live, CAT_ProductDisplayType = @CAT_ProductDisplayType,
    CAT_SubCatDisplayType = @CAT_SubCatDisplayType, CAT_OrderProductsBy = @CAT_OrderProductsBy,
    CAT_ProductsSortDirection = @CAT_ProductsSortDirection, CAT_CustomerGroupID = @CAT_CustomerGroupID,
    CAT_OrderCategoriesBy = @CAT_OrderCategoriesBy, CAT_CategoriesSortDirection = @CAT_CategoriesSortDirection
WHERE CAT_ID = @CAT_ID
GO

CREATE PROCEDURE _spNorleviaLanguageElements_Add
    @LE_LanguageID tinyint, @LE_TypeID tinyint, @LE_FieldID tinyint, @LE_ParentID bigint, @LE_Value nvarchar(max)
AS
INSERT INTO tblNorleviaLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Value)
VALUES (@LE_LanguageID, @LE_TypeID, @LE_FieldID, @LE_ParentID, @LE_Value)
GO
-- Updates the element, or adds it when the item has none yet.
CREATE PROCEDURE _spNorleviaLanguageElements_Update
    @LE_LanguageID tinyint, @LE_TypeID tinyint, @LE_FieldID tinyint, @LE_ParentID bigint, @LE_Value nvarchar(max)
AS
BEGIN
    UPDATE tblNorleviaLanguageElements SET LE_Value = @LE_Value
    WHERE LE_LanguageID = @LE_LanguageID AND LE_TypeID = @LE_TypeID AND LE_FieldID = @LE_FieldID AND LE_ParentID = @LE_ParentID
    IF @@ROWCOUNT = 0
        INSERT INTO tblNorleviaLanguageElements (LE_LanguageID, LE_TypeID, LE_FieldID, LE_ParentID, LE_Value)
        VALUES (@LE_LanguageID, @LE_TypeID, @LE_FieldID, @LE_ParentID, @LE_Value)
END
GO

CREATE PROCEDURE _spNorleviaCategoryHierarchy_DeleteByChild @ChildID int
AS
DELETE FROM tblNorleviaCategoryHierarchy WHERE CH_ChildID = @ChildID
GO
-- @ParentList is a comma-separated list of parent category IDs.
CREATE PROCEDURE _spNorleviaCategoryHierarchy_AddParentList @ParentList nvarchar(max), @ChildID int
AS
BEGIN
    DECLARE @Pos int, @Item nvarchar(20)
    SET @ParentList = ISNULL(@ParentList, '') + ','
    WHILE LEN(@ParentList) > 0
    BEGIN
        SET @Pos = CHARINDEX(',', @ParentList)
        SET @Item = LTRIM(RTRIM(SUBSTRING(@ParentList, 1, @Pos - 1)))
        IF @Item <> ''
            INSERT INTO tblNorleviaCategoryHierarchy (CH_ParentID, CH_ChildID, CH_OrderNo) VALUES (CAST(@Item AS int), @ChildID, 0)
        SET @ParentList = SUBSTRING(@ParentList, @Pos + 1, LEN(@ParentList))
    END
END
GO
-- Replaces the product's category links with the categories in @ParentList.
CREATE PROCEDURE _spNorleviaProductCategoryLink_AddParentList @ProductID int, @ParentList nvarchar(max)
AS
BEGIN
    DECLARE @Pos int, @Item nvarchar(20)
    DELETE FROM tblNorleviaProductCategoryLink WHERE PCAT_ProductID = @ProductID
    SET @ParentList = ISNULL(@ParentList, '') + ','
    WHILE LEN(@ParentList) > 0
    BEGIN
        SET @Pos = CHARINDEX(',', @ParentList)
        SET @Item = LTRIM(RTRIM(SUBSTRING(@ParentList, 1, @Pos - 1)))
        IF @Item <> ''
            INSERT INTO tblNorleviaProductCategoryLink (PCAT_ProductID, PCAT_CategoryID, PCAT_OrderNo) VALUES (@ProductID, CAST(@Item AS int), 0)
        SET @ParentList = SUBSTRING(@ParentList, @Pos + 1, LEN(@ParentList))
    END
END
GO

CREATE PROCEDURE _spNorleviaProducts_Add
    @NewP_ID int OUTPUT, @P_Live bit, @P_Featured tinyint, @P_OrderVersionsBy nvarchar(50), @P_VersionsSortDirection nvarchar(1),
    @P_VersionDisplayType nvarchar(1), @P_Reviews nvarchar(1), @P_SupplierID smallint = NULL, @P_Type nvarchar(1),
    @P_CustomerGroupID smallint = NULL, @NowOffset datetime
AS
BEGIN
    INSERT INTO tblNorleviaProducts (P_Live, P_Featured, P_OrderVersionsBy, P_VersionsSortDirection, P_VersionDisplayType,
        P_Reviews, P_SupplierID, P_Type, P_CustomerGroupID, P_DateCreated, P_LastModified)
    VALUES (@P_Live, @P_Featured, @P_OrderVersionsBy, @P_VersionsSortDirection, @P_VersionDisplayType,
        @P_Reviews, @P_SupplierID, @P_Type, @P_CustomerGroupID, @NowOffset, @NowOffset)
    SET @NewP_ID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaProducts_Update
    @P_ID int, @P_Live bit, @P_Featured tinyint, @P_OrderVersionsBy nvarchar(50), @P_VersionsSortDirection nvarchar(1),
    @P_VersionDisplayType nvarchar(1), @P_Reviews nvarchar(1), @P_SupplierID smallint = NULL, @P_Type nvarchar(1),
    @P_CustomerGroupID smallint = NULL, @NowOffset datetime
AS
UPDATE tblNorleviaProducts SET P_Live = @P_Live, P_Featured = @P_Featured, P_OrderVersionsBy = @P_OrderVersionsBy,
    P_VersionsSortDirection = @P_VersionsSortDirection, P_VersionDisplayType = @P_VersionDisplayType, P_Reviews = @P_Reviews,
    P_SupplierID = @P_SupplierID, P_Type = @P_Type, P_CustomerGroupID = @P_CustomerGroupID, P_LastModified = @NowOffset
WHERE P_ID = @P_ID
GO
CREATE PROCEDURE _spNorleviaProducts_Update_DataTool @P_ID int, @P_SupplierID smallint = NULL, @P_Type nvarchar(1), @NowOffset datetime
AS
UPDATE tblNorleviaProducts SET P_SupplierID = @P_SupplierID, P_Type = @P_Type, P_LastModified = @NowOffset WHERE P_ID = @P_ID
GO

-- V_Tax2 and V_TaxExtra exist from Norlevia 1.4; callers send them only then.
CREATE PROCEDURE _spNorleviaVersions_Add
    @V_CodeNumber nvarchar(75), @V_ProductID int, @V_Price real, @V_Tax tinyint, @V_Weight real, @V_DeliveryTime tinyint,
    @V_Quantity real, @V_QuantityWarnLevel real, @V_Live bit, @V_DownLoadInfo nvarchar(255) = NULL, @V_DownloadType nvarchar(50) = NULL,
    @V_RRP real, @V_Type nvarchar(1) = NULL, @V_CustomerGroupID smallint = NULL, @V_CustomizationType nvarchar(1),
    @V_CustomizationDesc nvarchar(255) = NULL, @V_CustomizationCost real = 0, @V_Tax2 tinyint = NULL, @V_TaxExtra nvarchar(25) = NULL,
    @V_NewID bigint OUTPUT
AS
BEGIN
    IF @V_Tax2 IS NULL AND @V_TaxExtra IS NULL
        INSERT INTO tblNorleviaVersions (V_CodeNumber, V_ProductID, V_Price, V_Tax, V_Weight, V_DeliveryTime, V_Quantity,
            V_QuantityWarnLevel, V_Live, V_DownLoadInfo, V_DownloadType, V_OrderByValue, V_RRP, V_Type, V_CustomerGroupID,
            V_CustomizationType, V_CustomizationDesc, V_CustomizationCost)
        VALUES (@V_CodeNumber, @V_ProductID, @V_Price, @V_Tax, @V_Weight, @V_DeliveryTime, @V_Quantity,
            @V_QuantityWarnLevel, @V_Live, @V_DownLoadInfo, @V_DownloadType, 0, @V_RRP, @V_Type, @V_CustomerGroupID,
            @V_CustomizationType, @V_CustomizationDesc, ISNULL(@V_CustomizationCost, 0))
    ELSE
        INSERT INTO tblNorleviaVersions (V_CodeNumber, V_ProductID, V_Price, V_Tax, V_Weight, V_DeliveryTime, V_Quantity,
            V_QuantityWarnLevel, V_Live, V_DownLoadInfo, V_DownloadType, V_OrderByValue, V_RRP, V_Type, V_CustomerGroupID,
            V_CustomizationType, V_CustomizationDesc, V_CustomizationCost, V_Tax2, V_TaxExtra)
        VALUES (@V_CodeNumber, @V_ProductID, @V_Price, @V_Tax, @V_Weight, @V_DeliveryTime, @V_Quantity,
            @V_QuantityWarnLevel, @V_Live, @V_DownLoadInfo, @V_DownloadType, 0, @V_RRP, @V_Type, @V_CustomerGroupID,
            @V_CustomizationType, @V_CustomizationDesc, ISNULL(@V_CustomizationCost, 0), @V_Tax2, @V_TaxExtra)
    SET @V_NewID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaVersions_Update
    @V_ID bigint, @V_CodeNumber nvarchar(75), @V_ProductID int, @V_Price real, @V_Tax tinyint, @V_Weight real, @V_DeliveryTime tinyint,
    @V_Quantity real, @V_QuantityWarnLevel real, @V_Live bit, @V_DownLoadInfo nvarchar(255) = NULL, @V_DownloadType nvarchar(50) = NULL,
    @V_RRP real, @V_Type nvarchar(1) = NULL, @V_CustomerGroupID smallint = NULL, @V_CustomizationType nvarchar(1),
    @V_CustomizationDesc nvarchar(255) = NULL, @V_CustomizationCost real = 0, @V_Tax2 tinyint = NULL, @V_TaxExtra nvarchar(25) = NULL
AS
BEGIN
    UPDATE tblNorleviaVersions SET V_CodeNumber = @V_CodeNumber, V_ProductID = @V_ProductID, V_Price = @V_Price, V_Tax = @V_Tax,
        V_Weight = @V_Weight, V_DeliveryTime = @V_DeliveryTime, V_Quantity = @V_Quantity, V_QuantityWarnLevel = @V_QuantityWarnLevel,
        V_Live = @V_Live, V_DownLoadInfo = @V_DownLoadInfo, V_DownloadType = @V_DownloadType, V_RRP = @V_RRP, V_Type = @V_Type,
        V_CustomerGroupID = @V_CustomerGroupID, V_CustomizationType = @V_CustomizationType,
        V_CustomizationDesc = @V_CustomizationDesc, V_CustomizationCost = ISNULL(@V_CustomizationCost, 0)
    WHERE V_ID = @V_ID
    IF @V_Tax2 IS NOT NULL OR @V_TaxExtra IS NOT NULL
        UPDATE tblNorleviaVersions SET V_Tax2 = @V_Tax2, V_TaxExtra = @V_TaxExtra WHERE V_ID = @V_ID
END
GO
CREATE PROCEDURE _spNorleviaVersions_Update_DataTool
    @V_ID bigint, @V_CodeNumber nvarchar(75), @V_ProductID int, @V_Price real, @V_Tax tinyint, @V_Weight real,
    @V_Quantity real, @V_RRP real, @V_Type nvarchar(1) = NULL, @V_Tax2 tinyint = NULL, @V_TaxExtra nvarchar(25) = NULL
AS
BEGIN
    UPDATE tblNorleviaVersions SET V_CodeNumber = @V_CodeNumber, V_ProductID = @V_ProductID, V_Price = @V_Price, V_Tax = @V_Tax,
        V_Weight = @V_Weight, V_Quantity = @V_Quantity, V_RRP = @V_RRP, V_Type = @V_Type
    WHERE V_ID = @V_ID
    IF @V_Tax2 IS NOT NULL OR @V_TaxExtra IS NOT NULL
        UPDATE tblNorleviaVersions SET V_Tax2 = @V_Tax2, V_TaxExtra = @V_TaxExtra WHERE V_ID = @V_ID
END
GO
-- Deletes the version with its option links, customer group prices and texts; @DownloadFile
-- returns its download file so the caller can remove it.
CREATE PROCEDURE _spNorleviaVersions_Delete @V_ID bigint, @DownloadFile nvarchar(4000) OUTPUT
AS
BEGIN
    SELECT @DownloadFile = V_DownLoadInfo FROM tblNorleviaVersions WHERE V_ID = @V_ID
    DELETE FROM tblNorleviaVersionOptionLink WHERE V_OPT_VersionID = @V_ID
    DELETE FROM tblNorleviaCustomerGroupPrices WHERE CGP_VersionID = @V_ID
    DELETE FROM tblNorleviaLanguageElements WHERE LE_TypeID = 1 AND LE_ParentID = @V_ID
    DELETE FROM tblNorleviaVersions WHERE V_ID = @V_ID
END
GO

CREATE PROCEDURE _spNorleviaAttributes_Add
    @Type nvarchar(1), @Live bit, @FastEntry bit, @ShowFrontend bit, @ShowSearch bit, @OrderByValue int,
    @Compare nvarchar(1), @Special bit, @NewAttribute_ID int OUTPUT
AS
BEGIN
    INSERT INTO tblNorleviaAttributes (ATTRIB_Type, ATTRIB_Live, ATTRIB_FastEntry, ATTRIB_ShowFrontend, ATTRIB_ShowSearch,
        ATTRIB_OrderByValue, ATTRIB_Compare, ATTRIB_Special)
    VALUES (@Type, @Live, @FastEntry, @ShowFrontend, @ShowSearch, @OrderByValue, @Compare, @Special)
    SET @NewAttribute_ID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaAttributeValues_DeleteByProductID @ProductID int
AS
BEGIN
    DELETE FROM tblNorleviaLanguageElements WHERE LE_TypeID = 14
        AND LE_ParentID IN (SELECT ATTRIBV_ID FROM tblNorleviaAttributeValues WHERE ATTRIBV_ProductID = @ProductID)
    DELETE FROM tblNorleviaAttributeValues WHERE ATTRIBV_ProductID = @ProductID
END
GO
CREATE PROCEDURE _spNorleviaAttributeValues_Add @ProductID int, @AttributeID int, @NewAttributeValue_ID int OUTPUT
AS
BEGIN
    INSERT INTO tblNorleviaAttributeValues (ATTRIBV_ProductID, ATTRIBV_AttributeID) VALUES (@ProductID, @AttributeID)
    SET @NewAttributeValue_ID = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE _spNorleviaOptionGroups_Add
    @OPTG_BackendName nvarchar(50), @OPTG_OptionDisplayType nvarchar(1), @OPTG_DefOrderByValue smallint = 0, @NewID int OUTPUT
AS
BEGIN
    INSERT INTO tblNorleviaOptionGroups (OPTG_BackendName, OPTG_OptionDisplayType, OPTG_DefOrderByValue)
    VALUES (@OPTG_BackendName, @OPTG_OptionDisplayType, @OPTG_DefOrderByValue)
    SET @NewID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaOptions_Add
    @OPT_OptionGroupID smallint, @OPT_CheckBoxValue bit = 0, @OPT_DefPriceChange real = 0, @OPT_DefWeightChange real = 0,
    @OPT_DefOrderByValue smallint = 0, @NewID int OUTPUT
AS
BEGIN
    INSERT INTO tblNorleviaOptions (OPT_OptionGroupID, OPT_CheckBoxValue, OPT_DefPriceChange, OPT_DefWeightChange, OPT_DefOrderByValue)
    VALUES (@OPT_OptionGroupID, @OPT_CheckBoxValue, @OPT_DefPriceChange, @OPT_DefWeightChange, @OPT_DefOrderByValue)
    SET @NewID = SCOPE_IDENTITY()
END
GO
CREATE PROCEDURE _spNorleviaProductOptionGroupLink_Add @ProductID int, @GroupID smallint, @OrderBy smallint = 0, @MustSelect bit = 0
AS
INSERT INTO tblNorleviaProductOptionGroupLink (P_OPTG_ProductID, P_OPTG_OptionGroupID, P_OPTG_OrderByValue, P_OPTG_MustSelected)
VALUES (@ProductID, @GroupID, @OrderBy, @MustSelect)
GO
CREATE PROCEDURE _spNorleviaProductOptionLink_Add
    @OptionID int, @ProductID int, @OrderBy smallint = 0, @PriceChange real = 0, @WeightChange real = 0, @Selected bit = 0
AS
INSERT INTO tblNorleviaProductOptionLink (P_OPT_OptionID, P_OPT_ProductID, P_OPT_OrderByValue, P_OPT_PriceChange, P_OPT_WeightChange, P_OPT_Selected)
VALUES (@OptionID, @ProductID, @OrderBy, @PriceChange, @WeightChange, @Selected)
GO
-- @OptionList is a comma-separated list of option IDs.
CREATE PROCEDURE _spNorleviaVersionOptionLink_AddOptionsList @VersionID bigint, @OptionList nvarchar(max)
AS
BEGIN
    DECLARE @Pos int, @Item nvarchar(20)
    SET @OptionList = ISNULL(@OptionList, '') + ','
    WHILE LEN(@OptionList) > 0
    BEGIN
        SET @Pos = CHARINDEX(',', @OptionList)
        SET @Item = LTRIM(RTRIM(SUBSTRING(@OptionList, 1, @Pos - 1)))
        IF @Item <> ''
            INSERT INTO tblNorleviaVersionOptionLink (V_OPT_VersionID, V_OPT_OptionID) VALUES (@VersionID, CAST(@Item AS int))
        SET @OptionList = SUBSTRING(@OptionList, @Pos + 1, LEN(@OptionList))
    END
END
GO
-- Sets an object's config value, adding it when the object has none yet.
CREATE PROCEDURE _spNorleviaObjectConfig_SetValue @ParentID bigint, @ConfigID smallint, @ConfigValue nvarchar(max)
AS
BEGIN
    UPDATE tblNorleviaObjectConfigValue SET OCV_Value = @ConfigValue WHERE OCV_ObjectConfigID = @ConfigID AND OCV_ParentID = @ParentID
    IF @@ROWCOUNT = 0
        INSERT INTO tblNorleviaObjectConfigValue (OCV_ObjectConfigID, OCV_ParentID, OCV_Value) VALUES (@ConfigID, @ParentID, @ConfigValue)
END
GO

CREATE FUNCTION dbo.fnNorleviaProducts_GetName (@P_ID int, @LANG_ID tinyint) RETURNS nvarchar(max)
AS
BEGIN
    RETURN (SELECT LE_Value FROM tblNorleviaLanguageElements WHERE LE_TypeID = 2 AND LE_FieldID = 1 AND LE_ParentID = @P_ID AND LE_LanguageID = @LANG_ID)
END
GO
-- The lowest price among the product's versions for the customer group (versions without a
-- group count for every group).
CREATE FUNCTION dbo.fnNorleviaProduct_GetMinPriceWithCG (@P_ID int, @CG_ID smallint) RETURNS real
AS
BEGIN
    RETURN (SELECT MIN(V_Price) FROM tblNorleviaVersions WHERE V_ProductID = @P_ID
            AND (ISNULL(V_CustomerGroupID, 0) = 0 OR V_CustomerGroupID = @CG_ID))
END
GO
