-- Norlevia products clear script, run by General.ExecuteSQLScript ("F") in one transaction,
-- batch by batch (a line GO between batches). It clears the product tables only.
EXEC dbo._spNorleviaDB_DisableAllTriggers;
GO
IF OBJECT_ID('tblNorleviaBasketOptionValues') IS NOT NULL DELETE FROM tblNorleviaBasketOptionValues
IF OBJECT_ID('tblNorleviaBasketValues') IS NOT NULL DELETE FROM tblNorleviaBasketValues
IF OBJECT_ID('tblNorleviaSavedBaskets') IS NOT NULL DELETE FROM tblNorleviaSavedBaskets
IF OBJECT_ID('tblNorleviaWishLists') IS NOT NULL DELETE FROM tblNorleviaWishLists
IF OBJECT_ID('tblNorleviaOrdersPromotions') IS NOT NULL DELETE FROM tblNorleviaOrdersPromotions
IF OBJECT_ID('tblNorleviaCustomerGroupPrices') IS NOT NULL DELETE FROM tblNorleviaCustomerGroupPrices
IF OBJECT_ID('tblNorleviaPromotionParts') IS NOT NULL DELETE FROM tblNorleviaPromotionParts
IF OBJECT_ID('tblNorleviaPromotions') IS NOT NULL DELETE FROM tblNorleviaPromotions
IF OBJECT_ID('tblNorleviaQuantityDiscounts') IS NOT NULL DELETE FROM tblNorleviaQuantityDiscounts
IF OBJECT_ID('tblNorleviaVersionOptionLink') IS NOT NULL DELETE FROM tblNorleviaVersionOptionLink
IF OBJECT_ID('tblNorleviaProductOptionLink') IS NOT NULL DELETE FROM tblNorleviaProductOptionLink
IF OBJECT_ID('tblNorleviaProductOptionGroupLink') IS NOT NULL DELETE FROM tblNorleviaProductOptionGroupLink
IF OBJECT_ID('tblNorleviaOptions') IS NOT NULL DELETE FROM tblNorleviaOptions
IF OBJECT_ID('tblNorleviaOptionGroups') IS NOT NULL DELETE FROM tblNorleviaOptionGroups
IF OBJECT_ID('tblNorleviaAttributeValues') IS NOT NULL DELETE FROM tblNorleviaAttributeValues
IF OBJECT_ID('tblNorleviaAttributes') IS NOT NULL DELETE FROM tblNorleviaAttributes
IF OBJECT_ID('tblNorleviaMediaLinks') IS NOT NULL DELETE FROM tblNorleviaMediaLinks
IF OBJECT_ID('tblNorleviaObjectConfigValue') IS NOT NULL DELETE FROM tblNorleviaObjectConfigValue
IF OBJECT_ID('tblNorleviaReviews') IS NOT NULL DELETE FROM tblNorleviaReviews
IF OBJECT_ID('tblNorleviaRelatedProducts') IS NOT NULL DELETE FROM tblNorleviaRelatedProducts
IF OBJECT_ID('tblNorleviaStatistics') IS NOT NULL DELETE FROM tblNorleviaStatistics
IF OBJECT_ID('tblNorleviaSearchStatistics') IS NOT NULL DELETE FROM tblNorleviaSearchStatistics
IF OBJECT_ID('tblNorleviaProductCategoryLink') IS NOT NULL DELETE FROM tblNorleviaProductCategoryLink
IF OBJECT_ID('tblNorleviaCategoryHierarchy') IS NOT NULL DELETE FROM tblNorleviaCategoryHierarchy
IF OBJECT_ID('tblNorleviaVersions') IS NOT NULL DELETE FROM tblNorleviaVersions
IF OBJECT_ID('tblNorleviaProducts') IS NOT NULL DELETE FROM tblNorleviaProducts
IF OBJECT_ID('tblNorleviaCategories') IS NOT NULL DELETE FROM tblNorleviaCategories
IF OBJECT_ID('tblNorleviaSuppliers') IS NOT NULL DELETE FROM tblNorleviaSuppliers
GO
EXEC dbo._spNorleviaDB_EnableAllTriggers;
GO
