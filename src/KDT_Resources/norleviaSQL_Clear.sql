-- Norlevia clear script, run by General.ExecuteSQLScript in one transaction, batch by batch
-- (a line GO between batches). @DataType gets P (products), O (orders), S (sessions) or
-- C (content); @TablesList gets the extra tables to clear, such as ,AdminLog,News,
EXEC dbo._spNorleviaDB_DisableAllTriggers;
GO
DECLARE @DataType nvarchar(1)
DECLARE @TablesList nvarchar(4000)
SET @DataType = ''
SET @TablesList = ''

IF @DataType = 'P' OR @DataType = 'O' OR @DataType = 'S' BEGIN
    IF OBJECT_ID('tblNorleviaBasketOptionValues') IS NOT NULL DELETE FROM tblNorleviaBasketOptionValues
    IF OBJECT_ID('tblNorleviaBasketValues') IS NOT NULL DELETE FROM tblNorleviaBasketValues
END
IF @DataType = 'O' OR @DataType = 'S' BEGIN
    IF OBJECT_ID('tblNorleviaSessionValues') IS NOT NULL DELETE FROM tblNorleviaSessionValues
    IF OBJECT_ID('tblNorleviaSessions') IS NOT NULL DELETE FROM tblNorleviaSessions
END
IF @DataType = 'P' OR @DataType = 'O' BEGIN
    IF OBJECT_ID('tblNorleviaSavedBaskets') IS NOT NULL DELETE FROM tblNorleviaSavedBaskets
    IF OBJECT_ID('tblNorleviaWishLists') IS NOT NULL DELETE FROM tblNorleviaWishLists
    IF OBJECT_ID('tblNorleviaOrdersPromotions') IS NOT NULL DELETE FROM tblNorleviaOrdersPromotions
    IF OBJECT_ID('tblNorleviaCustomerGroupPrices') IS NOT NULL DELETE FROM tblNorleviaCustomerGroupPrices
END
IF @DataType = 'P' BEGIN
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
END
IF @DataType = 'O' BEGIN
    IF OBJECT_ID('tblNorleviaInvoiceRows') IS NOT NULL DELETE FROM tblNorleviaInvoiceRows
    IF OBJECT_ID('tblNorleviaOrderPaymentLink') IS NOT NULL DELETE FROM tblNorleviaOrderPaymentLink
    IF OBJECT_ID('tblNorleviaPayments') IS NOT NULL DELETE FROM tblNorleviaPayments
    IF OBJECT_ID('tblNorleviaClonedOrders') IS NOT NULL DELETE FROM tblNorleviaClonedOrders
    IF OBJECT_ID('tblNorleviaOrders') IS NOT NULL DELETE FROM tblNorleviaOrders
    IF OBJECT_ID('tblNorleviaAffiliateLog') IS NOT NULL DELETE FROM tblNorleviaAffiliateLog
    IF OBJECT_ID('tblNorleviaAffiliatePayments') IS NOT NULL DELETE FROM tblNorleviaAffiliatePayments
    IF OBJECT_ID('tblNorleviaCoupons') IS NOT NULL DELETE FROM tblNorleviaCoupons
    IF OBJECT_ID('tblNorleviaSupportTicketMessages') IS NOT NULL DELETE FROM tblNorleviaSupportTicketMessages
    IF OBJECT_ID('tblNorleviaSupportTickets') IS NOT NULL DELETE FROM tblNorleviaSupportTickets
    IF OBJECT_ID('tblNorleviaAddresses') IS NOT NULL DELETE FROM tblNorleviaAddresses
    IF OBJECT_ID('tblNorleviaUsers') IS NOT NULL DELETE FROM tblNorleviaUsers
    IF OBJECT_ID('tblNorleviaCustomerGroups') IS NOT NULL DELETE FROM tblNorleviaCustomerGroups
END
IF @DataType = 'C' BEGIN
    IF OBJECT_ID('tblNorleviaNews') IS NOT NULL DELETE FROM tblNorleviaNews
    IF OBJECT_ID('tblNorleviaPages') IS NOT NULL DELETE FROM tblNorleviaPages
    IF OBJECT_ID('tblNorleviaKnowledgeBase') IS NOT NULL DELETE FROM tblNorleviaKnowledgeBase
END
-- [Norlevia v1.4+ Replacement]
IF @DataType = 'C' BEGIN
    -- From v1.4 the tables listed in tblNorleviaAdminRelatedTables are cleared too.
    DECLARE @ART_TableName nvarchar(255)
    DECLARE @ART_TableStartingIdentity int
    OPEN crsrNorleviaRelatedTables
    FETCH NEXT FROM crsrNorleviaRelatedTables INTO @ART_TableName, @ART_TableStartingIdentity
    WHILE @@FETCH_STATUS = 0 BEGIN
        EXEC('DELETE FROM ' + @ART_TableName)
        FETCH NEXT FROM crsrNorleviaRelatedTables INTO @ART_TableName, @ART_TableStartingIdentity
    END
    CLOSE crsrNorleviaRelatedTables
    DEALLOCATE crsrNorleviaRelatedTables
END

IF @TablesList LIKE '%,AdminLog,%' AND OBJECT_ID('tblNorleviaAdminLog') IS NOT NULL DELETE FROM tblNorleviaAdminLog
IF @TablesList LIKE '%,News,%' AND OBJECT_ID('tblNorleviaNews') IS NOT NULL DELETE FROM tblNorleviaNews
IF @TablesList LIKE '%,Pages,%' AND OBJECT_ID('tblNorleviaPages') IS NOT NULL DELETE FROM tblNorleviaPages
IF @TablesList LIKE '%,Knowledgebase,%' AND OBJECT_ID('tblNorleviaKnowledgeBase') IS NOT NULL DELETE FROM tblNorleviaKnowledgeBase
IF @TablesList LIKE '%,Logins,%' AND OBJECT_ID('tblNorleviaLogins') IS NOT NULL DELETE FROM tblNorleviaLogins
IF @TablesList LIKE '%,SavedExports,%' AND OBJECT_ID('tblNorleviaSavedExports') IS NOT NULL DELETE FROM tblNorleviaSavedExports
IF @TablesList LIKE '%,ShippingRates,%' AND OBJECT_ID('tblNorleviaShippingRates') IS NOT NULL DELETE FROM tblNorleviaShippingRates
IF @TablesList LIKE '%,Destination,%' AND OBJECT_ID('tblNorleviaDestination') IS NOT NULL DELETE FROM tblNorleviaDestination
IF @TablesList LIKE '%,ShippingZones,%' AND OBJECT_ID('tblNorleviaShippingZones') IS NOT NULL DELETE FROM tblNorleviaShippingZones
IF @TablesList LIKE '%,ShippingMethods,%' AND OBJECT_ID('tblNorleviaShippingMethods') IS NOT NULL DELETE FROM tblNorleviaShippingMethods
IF @TablesList LIKE '%,Currencies,%' AND OBJECT_ID('tblNorleviaCurrencies') IS NOT NULL DELETE FROM tblNorleviaCurrencies
GO
EXEC dbo._spNorleviaDB_EnableAllTriggers;
GO
