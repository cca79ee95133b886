-- Prirolio instance database: the stored procedures the program calls, plus seven internal
-- helpers (Prirolio_CalcCostItemValues, Prirolio_CalcPayItemValues, Prirolio_CalcProjectTotals, Prirolio_AddLibraryResources,
-- Prirolio_AddLibraryTask, Prirolio_CopyCostItem, Prirolio_TaskToLibrary). Reloaded on every start (start-db.sh); CREATE OR REPLACE keeps it repeatable.
--
-- The rules are the program's own (ClsPrjCmo, CostModel, clsProjectSoftCost, frmEditCostItem, frmPrjCmo.*):
--  resource types: 100 labour, 200 equipment, 210 rented equipment, 300 material, 400 subcontract, 500 other.
--  A production-based resource (ProductionBased non-zero: 1, or -1 where the program writes True; when NULL, types
--    100/200/210) is a crew count priced per task hour: total = qty x rate x task hours, labour man-hours = qty x task
--    hours. Other resources: total = qty x rate, and their qty follows the task quantity (qty = task qty x ParentQtyRatio,
--    which each calculation keeps at their current qty over the task's, so a typed qty keeps its share).
--  Task hours = qty / production rate (CmoCosQtyHr), days = hours / shift hours (8 when unset), qty per day = qty / days.
--  Cost source (CmoCosSource, CmoPayCostSource): 1 detail (resources), 2 plug (unit plug costs x qty), 3 quote.
--  Task total CmoCosTot = direct cost (DirectCostTotal) + soft costs; unit values = total / qty.
--  Pay item cost = its active tasks (CmoPaySt <> 3) for source 1, else its own plug / quote values.
--  Pay item price: overhead (type 3 items) is spread over direct cost, soft costs added, then PayItemMarkupPercent:
--    CmoPayUnitBal = allocated unit cost x (1 + markup / 100); the unit price follows it unless the item is locked
--    (CmoPayUpLock = 1) or has no markup; editing a price or total derives the markup back from it.
--  Project: direct cost = active (CmoPaySt = 1) items of types other than 3, overhead = type 3 items,
--    price = active contract items + approved change orders.
-- Divisions use NULLIF so a zero never raises an error under the server's strict mode.

DELIMITER $$

-- ---------------------------------------------------------------------------------------------------------------
-- Internal: one work task (cmocosma) and its resources, without touching the parent pay item.
-- (Single-table UPDATEs only: their SET list is applied left to right, so later columns see earlier results.)
CREATE OR REPLACE PROCEDURE Prirolio_CalcCostItemValues(IN p_CostItemId INT)
BEGIN
  DECLARE v_q1, v_hr, v_lab, v_eqp, v_mat, v_sub, v_oth, v_labhr, v_eqphr DECIMAL(20,8) DEFAULT 0;
  SELECT IFNULL(CmoCosMaQ1, 0), IFNULL(CmoCosMaHr, 0) INTO v_q1, v_hr FROM cmocosma WHERE CmoCosMaId = p_CostItemId;

  UPDATE cmoresma SET
    CmoResManHr = IF(CmoResMaTy = 100 AND IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) <> 0, IFNULL(CmoResQty, 0) * v_hr, 0),
    CmoResTotal = IFNULL(CmoResQty, 0) * IFNULL(CmoResRate, 0) * IF(IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) <> 0, v_hr, 1),
    CmoResLiEqpFuelConsTotal = IF(CmoResMaTy IN (200, 210), IFNULL(CmoResLiEqpFuelCons, 0) * IFNULL(CmoResQty, 0) * v_hr, 0),
    ParentQtyRatio = IF(IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) <> 0, ParentQtyRatio, IFNULL(CmoResQty / NULLIF(v_q1, 0), ParentQtyRatio))
  WHERE CmoCosMaId = p_CostItemId;

  SELECT IFNULL(SUM(IF(CmoResMaTy = 100, CmoResTotal, 0)), 0), IFNULL(SUM(IF(CmoResMaTy IN (200, 210), CmoResTotal, 0)), 0),
         IFNULL(SUM(IF(CmoResMaTy = 300, CmoResTotal, 0)), 0), IFNULL(SUM(IF(CmoResMaTy = 400, CmoResTotal, 0)), 0),
         IFNULL(SUM(IF(CmoResMaTy IN (100, 200, 210, 300, 400), 0, CmoResTotal)), 0), IFNULL(SUM(CmoResManHr), 0),
         IFNULL(SUM(IF(CmoResMaTy IN (200, 210) AND IFNULL(ProductionBased, 1) <> 0, IFNULL(CmoResQty, 0) * v_hr, 0)), 0)
    INTO v_lab, v_eqp, v_mat, v_sub, v_oth, v_labhr, v_eqphr
  FROM cmoresma WHERE CmoCosMaId = p_CostItemId;

  UPDATE cmocosma SET
    CmoCosResLab = v_lab, CmoCosResEqp = v_eqp, CmoCosResMat = v_mat, CmoCosResSub = v_sub, CmoCosResOth = v_oth,
    CmoCosResTot = v_lab + v_eqp + v_mat + v_sub + v_oth,
    CmoCosResUp = IFNULL(CmoCosResTot / NULLIF(v_q1, 0), 0),
    CmoCosResLabHr = v_labhr, CmoCosResEqpHr = v_eqphr,
    CmoCosMHQty = IFNULL(v_labhr / NULLIF(v_q1, 0), 0),
    CmoCosQtyMH = IFNULL(v_q1 / NULLIF(v_labhr, 0), 0),
    CmoCostPlugLabTot = IFNULL(CmoCostPlugLabUp, 0) * v_q1, CmoCostPlugEqpTot = IFNULL(CmoCostPlugEqpUp, 0) * v_q1,
    CmoCostPlugMatTot = IFNULL(CmoCostPlugMatUp, 0) * v_q1, CmoCostPlugSubTot = IFNULL(CmoCostPlugSubUp, 0) * v_q1,
    CmoCostPlugOthTot = IFNULL(CmoCostPlugOthUp, 0) * v_q1,
    CmoCosPlugUp = IFNULL(CmoCostPlugLabUp, 0) + IFNULL(CmoCostPlugEqpUp, 0) + IFNULL(CmoCostPlugMatUp, 0)
                   + IFNULL(CmoCostPlugSubUp, 0) + IFNULL(CmoCostPlugOthUp, 0),
    CmoCosPlug = CmoCosPlugUp * v_q1,
    CmoCostQuoteMatTot = IFNULL(CmoCostQuoteMatUp, 0) * v_q1, CmoCostQuoteSubTot = IFNULL(CmoCostQuoteSubUp, 0) * v_q1,
    CmoCosQuoteUp = IFNULL(CmoCostQuoteMatUp, 0) + IFNULL(CmoCostQuoteSubUp, 0),
    CmoCosQuote = CmoCosQuoteUp * v_q1,
    CmoPayCostLab = CASE IFNULL(CmoCosSource, 1) WHEN 2 THEN CmoCostPlugLabTot WHEN 3 THEN 0 ELSE v_lab END,
    CmoPayCostEqp = CASE IFNULL(CmoCosSource, 1) WHEN 2 THEN CmoCostPlugEqpTot WHEN 3 THEN 0 ELSE v_eqp END,
    CmoPayCostMat = CASE IFNULL(CmoCosSource, 1) WHEN 2 THEN CmoCostPlugMatTot WHEN 3 THEN CmoCostQuoteMatTot ELSE v_mat END,
    CmoPayCostSub = CASE IFNULL(CmoCosSource, 1) WHEN 2 THEN CmoCostPlugSubTot WHEN 3 THEN CmoCostQuoteSubTot ELSE v_sub END,
    CmoPayCostOth = CASE IFNULL(CmoCosSource, 1) WHEN 2 THEN CmoCostPlugOthTot WHEN 3 THEN 0 ELSE v_oth END,
    DirectCostTotal = CmoPayCostLab + CmoPayCostEqp + CmoPayCostMat + CmoPayCostSub + CmoPayCostOth,
    DirectCostUnit = IFNULL(DirectCostTotal / NULLIF(v_q1, 0), 0),
    CmoCosTot = DirectCostTotal + IFNULL(SoftCostAmount, 0),
    CmoCosUp = IFNULL(CmoCosTot / NULLIF(v_q1, 0), 0)
  WHERE CmoCosMaId = p_CostItemId;
END$$

-- Internal: one pay item (cmopayma) from its tasks; p_PriceMode 0 = unit price from markup, 1 = markup from the unit price.
CREATE OR REPLACE PROCEDURE Prirolio_CalcPayItemValues(IN p_PayItemId INT, IN p_PriceMode INT)
BEGIN
  DECLARE v_q, v_dir, v_oh, v_lab, v_eqp, v_mat, v_sub, v_oth, v_labhr, v_eqphr, v_det, v_soft, v_bq, v_bt, v_bret, v_bsm,
          v_alloc_unit DECIMAL(20,8) DEFAULT 0;
  DECLARE v_prj, v_type INT DEFAULT 0;
  SELECT IFNULL(CmoPayQt, 0), PrjMaId, IFNULL(CmoPayType, 1) INTO v_q, v_prj, v_type FROM cmopayma WHERE CmoPayId = p_PayItemId;
  SELECT IFNULL(PrjMaDirCost, 0), IFNULL(PrjMaOhCost, 0) INTO v_dir, v_oh FROM prjma WHERE PrjMaId = v_prj;
  SELECT IFNULL(SUM(CmoPayCostLab), 0), IFNULL(SUM(CmoPayCostEqp), 0), IFNULL(SUM(CmoPayCostMat), 0), IFNULL(SUM(CmoPayCostSub), 0),
         IFNULL(SUM(CmoPayCostOth), 0), IFNULL(SUM(CmoCosResLabHr), 0), IFNULL(SUM(CmoCosResEqpHr), 0), IFNULL(SUM(DirectCostTotal), 0),
         IFNULL(SUM(SoftCostAmount), 0)
    INTO v_lab, v_eqp, v_mat, v_sub, v_oth, v_labhr, v_eqphr, v_det, v_soft
  FROM cmocosma WHERE CmoPayId = p_PayItemId AND IFNULL(CmoPaySt, 1) <> 3;
  SELECT IFNULL(SUM(AriItemQty), 0), IFNULL(SUM(AriItemTot), 0), IFNULL(SUM(AriItemRetTot), 0), IFNULL(SUM(AriItemTotStoredMat), 0)
    INTO v_bq, v_bt, v_bret, v_bsm
  FROM ariitems WHERE CmoPayId = p_PayItemId;

  UPDATE cmopayma SET
    CmoPayDetailTot = v_det, CmoPayDetailUp = IFNULL(v_det / NULLIF(v_q, 0), 0),
    CmoPayCostDetailLabUp = IFNULL(v_lab / NULLIF(v_q, 0), 0), CmoPayCostDetailEqpUp = IFNULL(v_eqp / NULLIF(v_q, 0), 0),
    CmoPayCostPlugLabTot = IFNULL(CmoPayCostPlugLabUp, 0) * v_q, CmoPayCostPlugEqpTot = IFNULL(CmoPayCostPlugEqpUp, 0) * v_q,
    CmoPayCostPlugMatTot = IFNULL(CmoPayCostPlugMatUp, 0) * v_q, CmoPayCostPlugSubTot = IFNULL(CmoPayCostPlugSubUp, 0) * v_q,
    CmoPayCostPlugOthTot = IFNULL(CmoPayCostPlugOthUp, 0) * v_q,
    CmoPayCostPlugUp = IFNULL(CmoPayCostPlugLabUp, 0) + IFNULL(CmoPayCostPlugEqpUp, 0) + IFNULL(CmoPayCostPlugMatUp, 0)
                       + IFNULL(CmoPayCostPlugSubUp, 0) + IFNULL(CmoPayCostPlugOthUp, 0),
    CmoPayCostPlug = CmoPayCostPlugUp * v_q,
    CmoPayCostQuoteMatTot = IFNULL(CmoPayCostQuoteMatUp, 0) * v_q, CmoPayCostQuoteSubTot = IFNULL(CmoPayCostQuoteSubUp, 0) * v_q,
    CmoPayCostQuoteUp = IFNULL(CmoPayCostQuoteMatUp, 0) + IFNULL(CmoPayCostQuoteSubUp, 0),
    CmoPayCostQuote = CmoPayCostQuoteUp * v_q,
    CmoPayCostLab = CASE IFNULL(CmoPayCostSource, 1) WHEN 2 THEN CmoPayCostPlugLabTot WHEN 3 THEN 0 ELSE v_lab END,
    CmoPayCostEqp = CASE IFNULL(CmoPayCostSource, 1) WHEN 2 THEN CmoPayCostPlugEqpTot WHEN 3 THEN 0 ELSE v_eqp END,
    CmoPayCostMat = CASE IFNULL(CmoPayCostSource, 1) WHEN 2 THEN CmoPayCostPlugMatTot WHEN 3 THEN CmoPayCostQuoteMatTot ELSE v_mat END,
    CmoPayCostSub = CASE IFNULL(CmoPayCostSource, 1) WHEN 2 THEN CmoPayCostPlugSubTot WHEN 3 THEN CmoPayCostQuoteSubTot ELSE v_sub END,
    CmoPayCostOth = CASE IFNULL(CmoPayCostSource, 1) WHEN 2 THEN CmoPayCostPlugOthTot WHEN 3 THEN 0 ELSE v_oth END,
    CmoPayCostLabHr = IF(IFNULL(CmoPayCostSource, 1) = 1, v_labhr, IFNULL(ManhoursPlug, 0)),
    CmoPayCostEqpHr = IF(IFNULL(CmoPayCostSource, 1) = 1, v_eqphr, 0),
    QtyManhours = IFNULL(CmoPayCostLabHr / NULLIF(v_q, 0), 0),
    CmoPayCostTot = CmoPayCostLab + CmoPayCostEqp + CmoPayCostMat + CmoPayCostSub + CmoPayCostOth,
    CmoPayCostUp = IFNULL(CmoPayCostTot / NULLIF(v_q, 0), 0),
    CmoPayCostLabUp = IFNULL(CmoPayCostLab / NULLIF(v_q, 0), 0), CmoPayCostEqpUp = IFNULL(CmoPayCostEqp / NULLIF(v_q, 0), 0),
    CmoPayCostMatUp = IFNULL(CmoPayCostMat / NULLIF(v_q, 0), 0), CmoPayCostSubUp = IFNULL(CmoPayCostSub / NULLIF(v_q, 0), 0),
    CmoPayCostOthUp = IFNULL(CmoPayCostOth / NULLIF(v_q, 0), 0),
    PayItemSoftCostAmount = IF(IFNULL(CmoPayCostSource, 1) = 1, v_soft, IFNULL(PayItemSoftCostAmount, 0)),
    AllocatedOhCost = IF(v_type <> 3, IFNULL(CmoPayCostTot * v_oh / NULLIF(v_dir, 0), 0), 0),
    AllocatedTotalCost = CmoPayCostTot + AllocatedOhCost + PayItemSoftCostAmount,
    AllocatedUnitCost = IFNULL(AllocatedTotalCost / NULLIF(v_q, 0), 0)
  WHERE CmoPayId = p_PayItemId;

  SELECT AllocatedUnitCost INTO v_alloc_unit FROM cmopayma WHERE CmoPayId = p_PayItemId;
  IF p_PriceMode = 1 AND v_alloc_unit <> 0 THEN
    UPDATE cmopayma SET PayItemMarkupPercent = (IFNULL(CmoPayUp, 0) / v_alloc_unit - 1) * 100 WHERE CmoPayId = p_PayItemId;
  END IF;
  UPDATE cmopayma SET
    MarkupUnitAmount = AllocatedUnitCost * IFNULL(PayItemMarkupPercent, 0) / 100,
    MarkupTotalAmount = MarkupUnitAmount * v_q,
    CmoPayUnitBal = AllocatedUnitCost + MarkupUnitAmount,
    CmoPayUp = IF(p_PriceMode = 0 AND IFNULL(CmoPayUpLock, 0) <> 1 AND PayItemMarkupPercent IS NOT NULL, CmoPayUnitBal, IFNULL(CmoPayUp, 0)),
    CmoPayTot = CmoPayUp * v_q,
    CmoPayCostMargin = IFNULL((CmoPayTot - CmoPayCostTot) / NULLIF(CmoPayTot, 0), 0),
    CmoPayQtyBilled = v_bq, CmoPayTotBilled = v_bt, CmoPayRetTot = v_bret, CmoPayTotBilledStoredMat = v_bsm,
    CmoPayQtyRem = v_q - v_bq, CmoPayTotRem = CmoPayTot - v_bt,
    CmoPayPerBilled = IFNULL(v_bt / NULLIF(CmoPayTot, 0) * 100, 0)
  WHERE CmoPayId = p_PayItemId;
END$$

-- Internal: project (prjma) and change order (corma) totals from their pay items.
CREATE OR REPLACE PROCEDURE Prirolio_CalcProjectTotals(IN p_ProjectId INT)
BEGIN
  DECLARE v_dir, v_dlab, v_deqp, v_dmat, v_dsub, v_doth, v_dhr, v_oh, v_olab, v_oeqp, v_omat, v_osub, v_ooth, v_ohr, v_price, v_soft,
          v_chg, v_billed, v_ret DECIMAL(20,8) DEFAULT 0;
  -- change orders first: the project's change order price is their approved totals
  UPDATE corma w
    LEFT JOIN (SELECT CorMaId, SUM(CmoPayTot) price, SUM(IF(IFNULL(CmoPayType, 2) <> 3, CmoPayCostTot, 0)) dir,
        SUM(IF(CmoPayType = 3, CmoPayCostTot, 0)) oh, SUM(CmoPayCostLab) lab, SUM(CmoPayCostEqp) eqp, SUM(CmoPayCostMat) mat,
        SUM(CmoPayCostSub) sub, SUM(CmoPayCostOth) oth, SUM(CmoPayCostLabHr) hr, SUM(PayItemSoftCostAmount) soft
      FROM cmopayma WHERE PrjMaId = p_ProjectId AND CorMaId <> 0 AND IFNULL(CmoPaySt, 1) <> 3 GROUP BY CorMaId) s ON s.CorMaId = w.CorMaId
  SET w.CorMaTotal = IFNULL(s.price, 0), w.PrjMaContPrice = IFNULL(s.price, 0),
      w.PrjMaDirCost = IFNULL(s.dir, 0), w.PrjMaOhCost = IFNULL(s.oh, 0), w.PrjMaTotCost = IFNULL(s.dir, 0) + IFNULL(s.oh, 0),
      w.PrjMaDirCostLab = IFNULL(s.lab, 0), w.PrjMaDirCostEqp = IFNULL(s.eqp, 0), w.PrjMaDirCostMat = IFNULL(s.mat, 0),
      w.PrjMaDirCostSub = IFNULL(s.sub, 0), w.PrjMaDirCostOth = IFNULL(s.oth, 0), w.PrjMaDirCostLabHr = IFNULL(s.hr, 0),
      w.PrjMaEstFee = IFNULL(s.price, 0) - IFNULL(s.dir, 0) - IFNULL(s.oh, 0),
      w.PrjMaEstMargin = IFNULL((IFNULL(s.price, 0) - IFNULL(s.dir, 0) - IFNULL(s.oh, 0)) / NULLIF(s.price, 0), 0),
      w.PrjMaContPriceOriginal = IFNULL(s.price, 0), w.PrjSoftCost = IFNULL(s.soft, 0)
  WHERE w.PrjMaId = p_ProjectId;

  SELECT IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostTot, 0)), 0), IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostLab, 0)), 0),
         IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostEqp, 0)), 0), IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostMat, 0)), 0),
         IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostSub, 0)), 0), IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostOth, 0)), 0),
         IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayCostLabHr, 0)), 0),
         IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostTot, 0)), 0), IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostLab, 0)), 0),
         IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostEqp, 0)), 0), IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostMat, 0)), 0),
         IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostSub, 0)), 0), IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostOth, 0)), 0),
         IFNULL(SUM(IF(CmoPayType = 3, CmoPayCostLabHr, 0)), 0),
         IFNULL(SUM(IF(IFNULL(CmoPayType, 1) <> 3, CmoPayTot, 0)), 0), IFNULL(SUM(PayItemSoftCostAmount), 0)
    INTO v_dir, v_dlab, v_deqp, v_dmat, v_dsub, v_doth, v_dhr, v_oh, v_olab, v_oeqp, v_omat, v_osub, v_ooth, v_ohr, v_price, v_soft
  FROM cmopayma WHERE PrjMaId = p_ProjectId AND IFNULL(CorMaId, 0) = 0 AND CmoPaySt = 1;
  SELECT IFNULL(SUM(CorMaTotal), 0) INTO v_chg FROM corma WHERE PrjMaId = p_ProjectId AND CorMaDaApp IS NOT NULL;
  SELECT IFNULL(SUM(AriMaTot), 0), IFNULL(SUM(AriMaRetTot), 0) INTO v_billed, v_ret FROM arima WHERE PrjMaId = p_ProjectId;

  UPDATE prjma SET
    PrjMaDirCost = v_dir, PrjMaDirCostLab = v_dlab, PrjMaDirCostEqp = v_deqp, PrjMaDirCostMat = v_dmat, PrjMaDirCostSub = v_dsub,
    PrjMaDirCostOth = v_doth, PrjMaDirCostLabHr = v_dhr,
    PrjMaOhCost = v_oh, PrjMaOhCostLab = v_olab, PrjMaOhCostEqp = v_oeqp, PrjMaOhCostMat = v_omat, PrjMaOhCostSub = v_osub,
    PrjMaOhCostOth = v_ooth, PrjMaOhCostLabHr = v_ohr,
    PrjMaEstCostLab = v_dlab + v_olab, PrjMaEstCostEqp = v_deqp + v_oeqp, PrjMaEstCostMat = v_dmat + v_omat,
    PrjMaEstCostSub = v_dsub + v_osub, PrjMaEstCostOth = v_doth + v_ooth, PrjMaEstCostLabHr = v_dhr + v_ohr,
    PrjSoftCost = v_soft,
    PrjMaTotCost = v_dir + v_oh + v_soft,
    PrjMaEstPrice = v_price, PrjMaEstVal = v_price, PrjMaContPriceOriginal = v_price,
    PrjMaChgPrice = v_chg,
    PrjMaContPrice = v_price + v_chg,
    PrjMaEstFee = PrjMaContPrice - PrjMaTotCost,
    PrjMaEstMargin = IFNULL(PrjMaEstFee / NULLIF(PrjMaContPrice, 0), 0),
    PrjMaTargetFee = PrjMaTotCost * IFNULL(PrjMaTarget, 0) / 100,
    PrjMaTargetPrice = PrjMaTotCost + PrjMaTargetFee,
    PrjMaContBilled = v_billed, PrjMaRetTotal = v_ret,
    PrjMaContRem = PrjMaContPrice - v_billed
  WHERE PrjMaId = p_ProjectId;
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- Calculations called by the program.

-- CALL Prirolio_CalcProjectDetails(@p_ProjectId, @p_ChangeOrderId, @p_PayItemId): every task and pay item of the
-- project's estimate or change order whose id matches p_PayItemId ('%' = all), then the project totals.
CREATE OR REPLACE PROCEDURE Prirolio_CalcProjectDetails(IN p_ProjectId INT, IN p_ChangeOrderId INT, IN p_PayItemId VARCHAR(50))
BEGIN
  DECLARE v_id, v_pass INT;
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur_tasks CURSOR FOR
    SELECT c.CmoCosMaId FROM cmocosma c JOIN cmopayma p ON p.CmoPayId = c.CmoPayId
    WHERE p.PrjMaId = p_ProjectId AND IFNULL(p.CorMaId, 0) = IFNULL(p_ChangeOrderId, 0) AND CAST(p.CmoPayId AS CHAR) LIKE IFNULL(p_PayItemId, '%');
  DECLARE cur_pay CURSOR FOR
    SELECT CmoPayId FROM cmopayma
    WHERE PrjMaId = p_ProjectId AND IFNULL(CorMaId, 0) = IFNULL(p_ChangeOrderId, 0) AND CAST(CmoPayId AS CHAR) LIKE IFNULL(p_PayItemId, '%');
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;

  SET v_done = 0;

  OPEN cur_tasks;
  tasks: LOOP
    FETCH cur_tasks INTO v_id;
    IF v_done THEN LEAVE tasks; END IF;
    CALL Prirolio_CalcCostItemValues(v_id); SET v_done = 0;
  END LOOP;
  CLOSE cur_tasks;
  -- Costs first, then the project's direct and overhead costs, then prices (overhead is spread over direct cost).
  SET v_pass = 0;
  WHILE v_pass < 2 DO
    SET v_done = 0;
    OPEN cur_pay;
    pays: LOOP
      FETCH cur_pay INTO v_id;
      IF v_done THEN LEAVE pays; END IF;
      CALL Prirolio_CalcPayItemValues(v_id, 0); SET v_done = 0;
    END LOOP;
    CLOSE cur_pay;
    CALL Prirolio_CalcProjectTotals(p_ProjectId);
    SET v_pass = v_pass + 1;
  END WHILE;
END$$

-- CALL Prirolio_CalcCostItem(id): one task, then its pay item and the project totals.
CREATE OR REPLACE PROCEDURE Prirolio_CalcCostItem(IN p_CostItemId INT)
BEGIN
  DECLARE v_pay, v_prj INT;
  SELECT CmoPayId, PrjMaId INTO v_pay, v_prj FROM cmocosma WHERE CmoCosMaId = p_CostItemId;
  CALL Prirolio_CalcCostItemValues(p_CostItemId);
  IF v_pay IS NOT NULL THEN
    CALL Prirolio_CalcPayItemValues(v_pay, 0);
    CALL Prirolio_CalcProjectTotals(v_prj);
  END IF;
END$$

-- CALL Prirolio_CostHoursUpdate(@CostItem): frmEditCostItem saves the task's hours (CmoCosMaHr); the other production
-- figures follow from them, then the resources and totals.
CREATE OR REPLACE PROCEDURE Prirolio_CostHoursUpdate(IN p_CostItemId INT)
BEGIN
  UPDATE cmocosma SET
    ShiftHours = IF(IFNULL(ShiftHours, 0) = 0, 8, ShiftHours),
    CmoCosQtyHr = IFNULL(CmoCosMaQ1 / NULLIF(CmoCosMaHr, 0), 0),
    CmoCosDay = IFNULL(CmoCosMaHr, 0) / IF(IFNULL(ShiftHours, 0) = 0, 8, ShiftHours),
    CmoCosQtyDay = IFNULL(CmoCosMaQ1 / NULLIF(CmoCosDay, 0), 0),
    CmoCosMaCal = 1
  WHERE CmoCosMaId = p_CostItemId;
  CALL Prirolio_CalcCostItem(p_CostItemId);
END$$

-- CALL Prirolio_CostQtyUpdate(id): the task's quantity changed; hours follow its production rate, quantity-based
-- resources follow the quantity, the task's share of its pay item is kept.
CREATE OR REPLACE PROCEDURE Prirolio_CostQtyUpdate(IN p_CostItemId INT)
BEGIN
  DECLARE v_q1, v_payqt DECIMAL(20,8) DEFAULT 0;
  SELECT IFNULL(p.CmoPayQt, 0) INTO v_payqt FROM cmocosma c JOIN cmopayma p ON p.CmoPayId = c.CmoPayId WHERE c.CmoCosMaId = p_CostItemId;
  UPDATE cmocosma SET
    ShiftHours = IF(IFNULL(ShiftHours, 0) = 0, 8, ShiftHours),
    CmoCosMaHr = IF(IFNULL(CmoCosQtyHr, 0) = 0, IFNULL(CmoCosMaHr, 0), IFNULL(CmoCosMaQ1, 0) / CmoCosQtyHr),
    CmoCosDay = IFNULL(CmoCosMaHr, 0) / ShiftHours,
    CmoCosQtyDay = IFNULL(CmoCosMaQ1 / NULLIF(CmoCosDay, 0), 0),
    ParentQtyRatio = IFNULL(CmoCosMaQ1 / NULLIF(v_payqt, 0), ParentQtyRatio)
  WHERE CmoCosMaId = p_CostItemId;
  SELECT IFNULL(CmoCosMaQ1, 0) INTO v_q1 FROM cmocosma WHERE CmoCosMaId = p_CostItemId;
  UPDATE cmoresma SET CmoResQty = v_q1 * ParentQtyRatio
  WHERE CmoCosMaId = p_CostItemId AND ParentQtyRatio IS NOT NULL
    AND IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) = 0;
  CALL Prirolio_CalcCostItem(p_CostItemId);
END$$

-- CALL Prirolio_PayQtyUpdate(id): the pay item's quantity changed; every task keeps its quantity per pay unit.
CREATE OR REPLACE PROCEDURE Prirolio_PayQtyUpdate(IN p_PayItemId INT)
BEGIN
  DECLARE v_id INT;
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT CmoCosMaId FROM cmocosma WHERE CmoPayId = p_PayItemId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  UPDATE cmocosma c JOIN cmopayma p ON p.CmoPayId = c.CmoPayId
  SET c.CmoCosMaQ1 = IFNULL(p.CmoPayQt, 0) * IFNULL(c.ParentQtyRatio, 1)
  WHERE c.CmoPayId = p_PayItemId;
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_id;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_CostQtyUpdate(v_id); SET v_done = 0;
  END LOOP;
  CLOSE cur;
  CALL Prirolio_CalcPayItem(p_PayItemId);
END$$

-- CALL Prirolio_CalcPayItem(PayItemId): the pay item from its tasks, and the project totals.
CREATE OR REPLACE PROCEDURE Prirolio_CalcPayItem(IN p_PayItemId INT)
BEGIN
  DECLARE v_prj INT;
  SELECT PrjMaId INTO v_prj FROM cmopayma WHERE CmoPayId = p_PayItemId;
  IF v_prj IS NOT NULL THEN
    CALL Prirolio_CalcPayItemValues(p_PayItemId, 0);
    CALL Prirolio_CalcProjectTotals(v_prj);
  END IF;
END$$

-- CALL Prirolio_CalcPayItemTotalPrice(id): the user set the unit price: total = unit price x qty, markup follows.
CREATE OR REPLACE PROCEDURE Prirolio_CalcPayItemTotalPrice(IN p_PayItemId INT)
BEGIN
  DECLARE v_prj INT;
  SELECT PrjMaId INTO v_prj FROM cmopayma WHERE CmoPayId = p_PayItemId;
  CALL Prirolio_CalcPayItemValues(p_PayItemId, 1);
  CALL Prirolio_CalcProjectTotals(v_prj);
END$$

-- CALL Prirolio_CalcPayItemUnitPrice(id): the user set the total: unit price = total / qty, markup follows.
CREATE OR REPLACE PROCEDURE Prirolio_CalcPayItemUnitPrice(IN p_PayItemId INT)
BEGIN
  DECLARE v_prj INT;
  UPDATE cmopayma SET CmoPayUp = IFNULL(CmoPayTot / NULLIF(CmoPayQt, 0), 0) WHERE CmoPayId = p_PayItemId;
  SELECT PrjMaId INTO v_prj FROM cmopayma WHERE CmoPayId = p_PayItemId;
  CALL Prirolio_CalcPayItemValues(p_PayItemId, 1);
  CALL Prirolio_CalcProjectTotals(v_prj);
END$$

-- CALL Prirolio_CalcPayItemFromTotal(id): quantity and unit changed together (CostModel.CalcPayItemDataRow):
-- the totals stay and every unit value is taken from them at the new quantity.
CREATE OR REPLACE PROCEDURE Prirolio_CalcPayItemFromTotal(IN p_PayItemId INT)
BEGIN
  DECLARE v_prj INT;
  UPDATE cmopayma SET
    CmoPayCostPlugLabUp = IFNULL(CmoPayCostPlugLabTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostPlugEqpUp = IFNULL(CmoPayCostPlugEqpTot / NULLIF(CmoPayQt, 0), 0),
    CmoPayCostPlugMatUp = IFNULL(CmoPayCostPlugMatTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostPlugSubUp = IFNULL(CmoPayCostPlugSubTot / NULLIF(CmoPayQt, 0), 0),
    CmoPayCostPlugOthUp = IFNULL(CmoPayCostPlugOthTot / NULLIF(CmoPayQt, 0), 0),
    CmoPayCostQuoteMatUp = IFNULL(CmoPayCostQuoteMatTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostQuoteSubUp = IFNULL(CmoPayCostQuoteSubTot / NULLIF(CmoPayQt, 0), 0),
    CmoPayUp = IFNULL(CmoPayTot / NULLIF(CmoPayQt, 0), 0)
  WHERE CmoPayId = p_PayItemId;
  UPDATE cmocosma c JOIN cmopayma p ON p.CmoPayId = c.CmoPayId
  SET c.ParentQtyRatio = IFNULL(c.CmoCosMaQ1 / NULLIF(p.CmoPayQt, 0), c.ParentQtyRatio)
  WHERE c.CmoPayId = p_PayItemId;
  SELECT PrjMaId INTO v_prj FROM cmopayma WHERE CmoPayId = p_PayItemId;
  CALL Prirolio_CalcPayItemValues(p_PayItemId, 1);
  CALL Prirolio_CalcProjectTotals(v_prj);
END$$

-- CALL Prirolio_PayItemPlugCalc(id, mode) / Prirolio_CostItemPlugCalc(id, mode): mode 1 = unit plug (and quote) values
-- were edited, totals follow; mode 2 = totals were edited, unit values follow.
CREATE OR REPLACE PROCEDURE Prirolio_PayItemPlugCalc(IN p_PayItemId INT, IN p_UpdateType INT)
BEGIN
  IF p_UpdateType = 2 THEN
    UPDATE cmopayma SET
      CmoPayCostPlugLabUp = IFNULL(CmoPayCostPlugLabTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostPlugEqpUp = IFNULL(CmoPayCostPlugEqpTot / NULLIF(CmoPayQt, 0), 0),
      CmoPayCostPlugMatUp = IFNULL(CmoPayCostPlugMatTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostPlugSubUp = IFNULL(CmoPayCostPlugSubTot / NULLIF(CmoPayQt, 0), 0),
      CmoPayCostPlugOthUp = IFNULL(CmoPayCostPlugOthTot / NULLIF(CmoPayQt, 0), 0),
      CmoPayCostQuoteMatUp = IFNULL(CmoPayCostQuoteMatTot / NULLIF(CmoPayQt, 0), 0), CmoPayCostQuoteSubUp = IFNULL(CmoPayCostQuoteSubTot / NULLIF(CmoPayQt, 0), 0)
    WHERE CmoPayId = p_PayItemId;
  END IF;
  CALL Prirolio_CalcPayItem(p_PayItemId);
END$$

CREATE OR REPLACE PROCEDURE Prirolio_CostItemPlugCalc(IN p_CostItemId INT, IN p_UpdateType INT)
BEGIN
  IF p_UpdateType = 2 THEN
    UPDATE cmocosma SET
      CmoCostPlugLabUp = IFNULL(CmoCostPlugLabTot / NULLIF(CmoCosMaQ1, 0), 0), CmoCostPlugEqpUp = IFNULL(CmoCostPlugEqpTot / NULLIF(CmoCosMaQ1, 0), 0),
      CmoCostPlugMatUp = IFNULL(CmoCostPlugMatTot / NULLIF(CmoCosMaQ1, 0), 0), CmoCostPlugSubUp = IFNULL(CmoCostPlugSubTot / NULLIF(CmoCosMaQ1, 0), 0),
      CmoCostPlugOthUp = IFNULL(CmoCostPlugOthTot / NULLIF(CmoCosMaQ1, 0), 0),
      CmoCostQuoteMatUp = IFNULL(CmoCostQuoteMatTot / NULLIF(CmoCosMaQ1, 0), 0), CmoCostQuoteSubUp = IFNULL(CmoCostQuoteSubTot / NULLIF(CmoCosMaQ1, 0), 0)
    WHERE CmoCosMaId = p_CostItemId;
  END IF;
  CALL Prirolio_CalcCostItem(p_CostItemId);
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- Internal: the cost database work task's resources (worktask_resources) as project resources of a task. A library
-- ResourceQty is a crew count for production-based resources and a quantity per task unit for the others (modCostDB).
CREATE OR REPLACE PROCEDURE Prirolio_AddLibraryResources(IN p_TaskId INT, IN p_LibId INT, IN p_UserId INT)
BEGIN
  INSERT INTO cmoresma (CmoCosMaId, CmoPayId, PrjMaId, CorMaId, CmoPaySt, CmoCosAccId, PrjPhId, CmoResLiId, CmoResMaTy, CmoResUm,
    CmoResRate, ProductionBased, CmoResQty, ParentQtyRatio, CmoResMaDefDesc, CmoPayFactor, CmoResManHr, CmoResQtyBilled, CmoResTotal,
    CmoResLiEqpFuelCons, CmoResLiEqpFuelType, CmoResLiEqpMaintCost, CmoResLiEqpOwnCost, CmoResLiEqpRepCost, CmoResLiEqpWearCost,
    CmoResSequence, CmoResMaNotes, Notes, AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa)
  SELECT c.CmoCosMaId, c.CmoPayId, c.PrjMaId, c.CorMaId, c.CmoPaySt, c.CmoCosAccId, c.PrjPhaId, l.CmoResLiUi, l.CmoResLiTy, l.CmoResLiUm,
    l.CmoResLiBr, IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)),
    IF(IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)) <> 0, IFNULL(w.ResourceQty, 1),
       IFNULL(c.CmoCosMaQ1, 0) * IFNULL(w.ResourceQty, IFNULL(w.ParentQtyRatio, 1))),
    IF(IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)) <> 0, NULL, IFNULL(w.ResourceQty, IFNULL(w.ParentQtyRatio, 1))),
    1, 0, 0, 0, 0,
    l.CmoResLiEqpFuelCons, l.CmoResLiEqpFuelType, l.CmoResLiEqpMaintCost, l.CmoResLiEqpOwnCost, l.CmoResLiEqpRepCost, l.CmoResLiEqpWearCost,
    l.CmoResLiSequence, l.CmoResLiNotes, w.Notes, p_UserId, NOW(), p_UserId, NOW()
  FROM worktask_resources w JOIN cmoresli l ON l.CmoResLiUi = w.ResourceId JOIN cmocosma c ON c.CmoCosMaId = p_TaskId
  WHERE w.WorkTaskId = p_LibId
  ORDER BY l.CmoResLiSequence, w.Id;
END$$

-- Internal: a cost database work task (cmocoslib) as a new task under a pay item, with its resources, calculated.
CREATE OR REPLACE PROCEDURE Prirolio_AddLibraryTask(IN p_PayItemId INT, IN p_LibId INT, IN p_Qty DECIMAL(20,8), IN p_UserId INT, OUT p_NewId INT)
BEGIN
  DECLARE v_payqt DECIMAL(20,8) DEFAULT 0;
  DECLARE v_seq INT DEFAULT 0;
  IF NOT EXISTS (SELECT 1 FROM cmopayma WHERE CmoPayId = p_PayItemId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Pay item not found';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM cmocoslib WHERE CmoCosLibId = p_LibId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Cost database work task not found';
  END IF;
  SELECT IFNULL(CmoPayQt, 0) INTO v_payqt FROM cmopayma WHERE CmoPayId = p_PayItemId;
  SELECT IFNULL(MAX(CmoCosMaSeq), 0) + 10 INTO v_seq FROM cmocosma WHERE CmoPayId = p_PayItemId;
  INSERT INTO cmocosma (CmoPayId, PrjMaId, CorMaId, CmoPaySt, CmoCosAccId, CmoCosLibId, CmoCosMaDe, CmoCosMaQ1, CmoCosMaQ1Um, CmoCosQtyHr,
    CmoCosMaHr, ShiftHours, CmoCosDay, CmoCosQtyDay, CmoCosMaCal, CmoCosLabCount, CmoCostPlugLabUp, CmoCostPlugEqpUp, CmoCostPlugMatUp,
    CmoCostPlugSubUp, CmoCostPlugOthUp, CmoCosSource, TdeId, ParentQtyRatio, CmoCosMaSeq, SoftCostAmount, ProductionSource,
    AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa)
  SELECT p.CmoPayId, p.PrjMaId, IFNULL(p.CorMaId, 0), IFNULL(p.CmoPaySt, 1), p.CmoCosAccId, l.CmoCosLibId, l.CmoCosLibDe, p_Qty, l.CmoCosLibUm,
    IFNULL(l.CmoCosLibQ1Hr, 0), IFNULL(p_Qty / NULLIF(l.CmoCosLibQ1Hr, 0), 0), 8, IFNULL(p_Qty / NULLIF(l.CmoCosLibQ1Hr, 0), 0) / 8,
    IFNULL(p_Qty / NULLIF(IFNULL(p_Qty / NULLIF(l.CmoCosLibQ1Hr, 0), 0) / 8, 0), 0), 1, l.CmoCostLibCrew,
    l.CmoCostPlugLabUp, l.CmoCostPlugEqpUp, l.CmoCostPlugMatUp, l.CmoCostPlugSubUp, l.CmoCostPlugOthUp, IFNULL(l.CmoCosSource, 1),
    IFNULL(l.CmoCosLibTde, p.TdeId), IFNULL(p_Qty / NULLIF(v_payqt, 0), 1), v_seq, 0, l.ProductionSource, p_UserId, NOW(), p_UserId, NOW()
  FROM cmopayma p JOIN cmocoslib l ON l.CmoCosLibId = p_LibId WHERE p.CmoPayId = p_PayItemId;
  SET p_NewId = LAST_INSERT_ID();
  CALL Prirolio_AddLibraryResources(p_NewId, p_LibId, p_UserId);
  CALL Prirolio_CalcCostItemValues(p_NewId);
END$$

-- Internal: copy a task with its resources under a pay item; quantities times p_QtyFactor (quantity-based resources
-- follow, crews stay). Links that belong to another project (cost account, phase, quotes) are dropped.
CREATE OR REPLACE PROCEDURE Prirolio_CopyCostItem(IN p_SourceId INT, IN p_TargetPayItemId INT, IN p_QtyFactor DECIMAL(20,8), IN p_UserId INT, OUT p_NewId INT)
BEGIN
  DECLARE v_prj, v_co, v_st, v_srcprj, v_srcpay, v_seq INT;
  DECLARE v_payqt DECIMAL(20,8);
  SELECT PrjMaId, IFNULL(CorMaId, 0), IFNULL(CmoPaySt, 1), IFNULL(CmoPayQt, 0) INTO v_prj, v_co, v_st, v_payqt FROM cmopayma WHERE CmoPayId = p_TargetPayItemId;
  SELECT PrjMaId, CmoPayId INTO v_srcprj, v_srcpay FROM cmocosma WHERE CmoCosMaId = p_SourceId;
  IF v_prj IS NULL OR v_srcprj IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task or pay item not found';
  END IF;
  SELECT IFNULL(MAX(CmoCosMaSeq), 0) + 10 INTO v_seq FROM cmocosma WHERE CmoPayId = p_TargetPayItemId;
  DROP TEMPORARY TABLE IF EXISTS tmp_copy_task;
  CREATE TEMPORARY TABLE tmp_copy_task AS SELECT * FROM cmocosma WHERE CmoCosMaId = p_SourceId;
  UPDATE tmp_copy_task SET CmoCosMaId = 0, CmoPayId = p_TargetPayItemId, PrjMaId = v_prj, CorMaId = v_co, CmoPaySt = v_st,
    CmoCosMaSeq = IF(v_srcpay = p_TargetPayItemId, CmoCosMaSeq, v_seq),
    CmoCosMaQ1 = IFNULL(CmoCosMaQ1, 0) * p_QtyFactor,
    CmoCosMaHr = IF(IFNULL(CmoCosQtyHr, 0) = 0, IFNULL(CmoCosMaHr, 0) * p_QtyFactor, CmoCosMaQ1 / CmoCosQtyHr),
    CmoCosDay = CmoCosMaHr / IF(IFNULL(ShiftHours, 0) = 0, 8, ShiftHours),
    CmoCosQtyDay = IFNULL(CmoCosMaQ1 / NULLIF(CmoCosDay, 0), 0),
    ParentQtyRatio = IFNULL(CmoCosMaQ1 / NULLIF(v_payqt, 0), ParentQtyRatio),
    CmoCosAccId = IF(v_prj = v_srcprj, CmoCosAccId, NULL), PrjPhaId = IF(v_prj = v_srcprj, PrjPhaId, NULL),
    PrjPhId = IF(v_prj = v_srcprj, PrjPhId, NULL), RfqCnId = NULL, RfqMaId = NULL,
    AlvariaCrBy = p_UserId, AlvariaCrByDa = NOW(), AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW();
  INSERT INTO cmocosma SELECT * FROM tmp_copy_task;
  SET p_NewId = LAST_INSERT_ID();
  DROP TEMPORARY TABLE tmp_copy_task;

  DROP TEMPORARY TABLE IF EXISTS tmp_copy_res;
  CREATE TEMPORARY TABLE tmp_copy_res AS SELECT * FROM cmoresma WHERE CmoCosMaId = p_SourceId;
  UPDATE tmp_copy_res SET CmoResMaId = 0, CmoCosMaId = p_NewId, CmoPayId = p_TargetPayItemId, PrjMaId = v_prj, CorMaId = v_co, CmoPaySt = v_st,
    CmoResQty = IF(IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) <> 0, CmoResQty, IFNULL(CmoResQty, 0) * p_QtyFactor),
    CmoCosAccId = IF(v_prj = v_srcprj, CmoCosAccId, NULL), PrjPhId = IF(v_prj = v_srcprj, PrjPhId, NULL),
    CmoResQtyBilled = 0, QteAward = NULL, RfqMaCnId = NULL, RfqMaId = NULL,
    AlvariaCrBy = p_UserId, AlvariaCrByDa = NOW(), AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW();
  INSERT INTO cmoresma SELECT * FROM tmp_copy_res;
  DROP TEMPORARY TABLE tmp_copy_res;
  CALL Prirolio_CalcCostItemValues(p_NewId);
END$$

-- Internal: a project task into the cost database (cmocoslib + worktask_resources), overwriting the library task it
-- came from; returns the library id. Quote-sourced tasks go in as plug (source 2) with the quoted costs (modCostDB).
-- A quantity resource goes in per task unit (its qty over the task's); a task without a trade takes its pay item's.
CREATE OR REPLACE PROCEDURE Prirolio_TaskToLibrary(IN p_ItemId INT, OUT p_LibId INT)
BEGIN
  DECLARE v_q1 DECIMAL(20,8);
  DECLARE v_user INT DEFAULT IFNULL(@app_userid, 0);
  SELECT CmoCosLibId, IFNULL(CmoCosMaQ1, 0) INTO p_LibId, v_q1 FROM cmocosma WHERE CmoCosMaId = p_ItemId;
  IF v_q1 IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task not found';
  END IF;
  IF p_LibId IS NULL OR NOT EXISTS (SELECT 1 FROM cmocoslib WHERE CmoCosLibId = p_LibId) THEN
    INSERT INTO cmocoslib (Active, AlvariaCrBy, AlvariaMoBy) VALUES (1, v_user, v_user);
    SET p_LibId = LAST_INSERT_ID();
    UPDATE cmocosma SET CmoCosLibId = p_LibId WHERE CmoCosMaId = p_ItemId;
  END IF;
  UPDATE cmocoslib l JOIN cmocosma c ON c.CmoCosMaId = p_ItemId LEFT JOIN cmopayma p ON p.CmoPayId = c.CmoPayId SET
    l.CmoCosLibDe = c.CmoCosMaDe, l.CmoCosLibUm = c.CmoCosMaQ1Um, l.CmoCosLibQ1Hr = c.CmoCosQtyHr, l.CmoCosLibTde = IFNULL(NULLIF(c.TdeId, 0), p.TdeId),
    l.CmoCostLibCrew = c.CmoCosLabCount,
    l.CmoCosSource = IF(IFNULL(c.CmoCosSource, 1) = 3, 2, c.CmoCosSource),
    l.CmoCostPlugLabUp = c.CmoCostPlugLabUp, l.CmoCostPlugEqpUp = c.CmoCostPlugEqpUp, l.CmoCostPlugOthUp = c.CmoCostPlugOthUp,
    l.CmoCostPlugMatUp = IF(IFNULL(c.CmoCosSource, 1) = 3, c.CmoCostQuoteMatUp, c.CmoCostPlugMatUp),
    l.CmoCostPlugSubUp = IF(IFNULL(c.CmoCosSource, 1) = 3, c.CmoCostQuoteSubUp, c.CmoCostPlugSubUp),
    l.AlvariaMoBy = v_user
  WHERE l.CmoCosLibId = p_LibId;
  DELETE FROM worktask_resources WHERE WorkTaskId = p_LibId;
  INSERT INTO worktask_resources (WorkTaskId, ResourceId, ResourceQty, ParentQtyRatio, Notes)
  SELECT p_LibId, CmoResLiId,
    IF(IFNULL(ProductionBased, CmoResMaTy IN (100, 200, 210)) <> 0, CmoResQty, IFNULL(CmoResQty / NULLIF(v_q1, 0), IFNULL(ParentQtyRatio, 0))),
    IFNULL(CmoResQty / NULLIF(v_q1, 0), IFNULL(ParentQtyRatio, 0)), Notes
  FROM cmoresma WHERE CmoCosMaId = p_ItemId AND CmoResLiId IS NOT NULL;
END$$

-- SP Prirolio_CopyPayItem(@p_PayItemId, @p_ProjectId, @p_ChangeOrderId, @p_NewQuantity, @p_PayNoSeq, @p_UserId, OUT @p_NewCmoPayId):
-- the pay item with its tasks and resources into a project / change order; a new quantity (> 0) scales the tasks
-- (task qty per pay unit kept); the item number is the highest there plus p_PayNoSeq.
CREATE OR REPLACE PROCEDURE Prirolio_CopyPayItem(IN p_PayItemId INT, IN p_ProjectId INT, IN p_ChangeOrderId INT, IN p_NewQuantity DECIMAL(20,8),
  IN p_PayNoSeq INT, IN p_UserId INT, OUT p_NewCmoPayId INT)
BEGIN
  DECLARE v_srcprj, v_task, v_x INT;
  DECLARE v_srcqt, v_factor, v_no DECIMAL(20,8);
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT CmoCosMaId FROM cmocosma WHERE CmoPayId = p_PayItemId ORDER BY CmoCosMaSeq, CmoCosMaId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  SELECT PrjMaId, IFNULL(CmoPayQt, 0) INTO v_srcprj, v_srcqt FROM cmopayma WHERE CmoPayId = p_PayItemId;
  IF v_srcprj IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Pay item not found';
  END IF;
  SET v_factor = IF(IFNULL(p_NewQuantity, 0) > 0 AND v_srcqt <> 0, p_NewQuantity / v_srcqt, 1);
  SELECT IFNULL(MAX(CAST(CmoPayNo AS DECIMAL(20,4))), 0) + IF(IFNULL(p_PayNoSeq, 0) = 0, 10, p_PayNoSeq) INTO v_no
  FROM cmopayma WHERE PrjMaId = p_ProjectId AND IFNULL(CorMaId, 0) = IFNULL(p_ChangeOrderId, 0);
  DROP TEMPORARY TABLE IF EXISTS tmp_copy_pay;
  CREATE TEMPORARY TABLE tmp_copy_pay AS SELECT * FROM cmopayma WHERE CmoPayId = p_PayItemId;
  UPDATE tmp_copy_pay SET CmoPayId = 0, PrjMaId = p_ProjectId, CorMaId = IFNULL(p_ChangeOrderId, 0),
    CmoPayType = IF(IFNULL(p_ChangeOrderId, 0) <> 0, 2, IF(CmoPayType = 2, 1, CmoPayType)),
    CmoPayNo = TRIM(TRAILING '.' FROM TRIM(TRAILING '0' FROM CAST(v_no AS CHAR))),
    CmoPayQt = IF(IFNULL(p_NewQuantity, 0) > 0, p_NewQuantity, CmoPayQt), CmoPayCopyId = p_PayItemId,
    CmoCosAccId = IF(p_ProjectId = v_srcprj, CmoCosAccId, NULL), CmoPaySuId = IF(p_ProjectId = v_srcprj, CmoPaySuId, NULL),
    PrjQuantity = IF(p_ProjectId = v_srcprj, PrjQuantity, NULL), RfqCnId = NULL, RfqMaId = NULL,
    CmoPayQtyBilled = 0, CmoPayTotBilled = 0, CmoPayRetTot = 0, CmoPayTotBilledStoredMat = 0, CmoPayPrevBilled = 0, CmoPayPrevQty = 0,
    AlvariaCrBy = p_UserId, AlvariaCrByDa = NOW(), AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW();
  INSERT INTO cmopayma SELECT * FROM tmp_copy_pay;
  SET p_NewCmoPayId = LAST_INSERT_ID();
  DROP TEMPORARY TABLE tmp_copy_pay;
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_task;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_CopyCostItem(v_task, p_NewCmoPayId, v_factor, p_UserId, v_x); SET v_done = 0;
  END LOOP;
  CLOSE cur;
  CALL Prirolio_CalcPayItem(p_NewCmoPayId);
END$$

-- CALL Prirolio_CopyPayItemList(@p_ItemList, @p_ProjectId): each pay item of the comma list into the project's estimate.
CREATE OR REPLACE PROCEDURE Prirolio_CopyPayItemList(IN p_ItemList TEXT, IN p_ProjectId INT)
BEGIN
  DECLARE v_id, v_new INT;
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT CmoPayId FROM cmopayma WHERE FIND_IN_SET(CmoPayId, REPLACE(p_ItemList, ' ', '')) > 0 ORDER BY CmoPayId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_id;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_CopyPayItem(v_id, p_ProjectId, 0, 0, 10, IFNULL(@app_userid, 0), v_new); SET v_done = 0;
  END LOOP;
  CLOSE cur;
  CALL Prirolio_CalcProjectDetails(p_ProjectId, 0, '%');
END$$

-- SP Prirolio_ImportWorkTaskGroup(...): a pay item from a cost database work task group (its tasks at the group's
-- ratios of p_NewQuantity); with p_PayItemId the tasks go under that pay item instead. Returns one row: PayItemId.
CREATE OR REPLACE PROCEDURE Prirolio_ImportWorkTaskGroup(IN p_PayItemId INT, IN p_WorkTaskGroupId INT, IN p_ProjectId INT, IN p_ChangeOrderId INT,
  IN p_NewQuantity DECIMAL(20,8), IN p_PayNoSeq INT, IN p_UserId INT, IN opt_RouteMiles DECIMAL(20,8), IN opt_RouteDurationMinutes DECIMAL(20,8))
BEGIN
  DECLARE v_pay, v_lib, v_new INT;
  DECLARE v_ratio, v_no, v_markup DECIMAL(20,8);
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT t.WorkTaskId, IFNULL(t.ParentQtyRatio, 1) FROM worktask_group_tasks t JOIN cmocoslib l ON l.CmoCosLibId = t.WorkTaskId
    WHERE t.WorkTaskGroupId = p_WorkTaskGroupId ORDER BY t.Sequence, t.Id;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  IF NOT EXISTS (SELECT 1 FROM worktask_group WHERE Id = p_WorkTaskGroupId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task group not found';
  END IF;
  SET v_pay = p_PayItemId;
  IF v_pay IS NULL THEN
    SELECT IFNULL(MAX(CAST(CmoPayNo AS DECIMAL(20,4))), 0) + IF(IFNULL(p_PayNoSeq, 0) = 0, 10, p_PayNoSeq) INTO v_no
    FROM cmopayma WHERE PrjMaId = p_ProjectId AND IFNULL(CorMaId, 0) = IFNULL(p_ChangeOrderId, 0);
    SELECT CAST(NULLIF(TRIM(SettingValue), '') AS DECIMAL(20,8)) INTO v_markup FROM settings_instance WHERE SettingId = 'Default Markup' LIMIT 1;
    INSERT INTO cmopayma (PrjMaId, CorMaId, CmoPayNo, CmoPayDe, CmoPayUm, CmoPayQt, TdeId, CmoPayLibId, CmoPayType, CmoPaySt, CmoPayCostSource,
      PayItemMarkupPercent, CmoPayUpLock, CmoPayUp, RouteMiles, RouteDurationMinutes, AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa)
    SELECT p_ProjectId, IFNULL(p_ChangeOrderId, 0), TRIM(TRAILING '.' FROM TRIM(TRAILING '0' FROM CAST(v_no AS CHAR))), g.GroupDescription, g.Um,
      IFNULL(p_NewQuantity, 0), g.TradeId, g.Id, IF(IFNULL(p_ChangeOrderId, 0) <> 0, 2, 1), 1, IFNULL(g.CostSource, 1), IFNULL(v_markup, 0), 0, 0,
      opt_RouteMiles, opt_RouteDurationMinutes, p_UserId, NOW(), p_UserId, NOW()
    FROM worktask_group g WHERE g.Id = p_WorkTaskGroupId;
    SET v_pay = LAST_INSERT_ID();
  END IF;
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_lib, v_ratio;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_AddLibraryTask(v_pay, v_lib, IFNULL(p_NewQuantity, 0) * v_ratio, p_UserId, v_new); SET v_done = 0;
  END LOOP;
  CLOSE cur;
  CALL Prirolio_CalcPayItem(v_pay);
  SELECT v_pay AS PayItemId;
END$$

-- SP Prirolio_CostItemTakeoff(@PayItemId, @CostItemLibId, @ProjectId, @ChangeOrderId, @NewQuantity, @UserId, OUT @NewCmoCosMaId)
-- (diaWorkTaskTakeoff.vb; modPrirolio.vb's CALL passes a user variable for the OUT argument): a cost database work task
-- as a task of the pay item, at the take-off quantity (the pay item's quantity when 0).
CREATE OR REPLACE PROCEDURE Prirolio_CostItemTakeoff(IN PayItemId INT, IN CostItemLibId INT, IN ProjectId INT, IN ChangeOrderId INT,
  IN NewQuantity DECIMAL(20,8), IN UserId INT, OUT NewCmoCosMaId INT)
BEGIN
  DECLARE v_qty DECIMAL(20,8);
  SELECT IF(IFNULL(NewQuantity, 0) > 0, NewQuantity, IFNULL(CmoPayQt, 0)) INTO v_qty FROM cmopayma WHERE CmoPayId = PayItemId;
  CALL Prirolio_AddLibraryTask(PayItemId, CostItemLibId, IFNULL(v_qty, 0), UserId, NewCmoCosMaId);
  CALL Prirolio_CalcPayItem(PayItemId);
END$$

-- SP Prirolio_CopyWorkTask(@p_SourceWorkTaskId, @p_TargetPayItemId, @p_ProjectId, @p_EstimateId, @p_UserId): paste a task
-- (with resources) under another pay item; it takes that pay item's project and change order.
CREATE OR REPLACE PROCEDURE Prirolio_CopyWorkTask(IN p_SourceWorkTaskId INT, IN p_TargetPayItemId INT, IN p_ProjectId INT, IN p_EstimateId INT, IN p_UserId INT)
BEGIN
  DECLARE v_new INT;
  CALL Prirolio_CopyCostItem(p_SourceWorkTaskId, p_TargetPayItemId, 1, p_UserId, v_new);
  CALL Prirolio_CalcPayItem(p_TargetPayItemId);
END$$

-- SP Prirolio_AddResource(@p_LibResourceId, @p_WorkTaskId, @p_UserId, @p_ProductionQty): a library resource on a project
-- task (CostModel.ResourceSelection): a crew of p_ProductionQty, or p_ProductionQty per task unit for quantity resources.
CREATE OR REPLACE PROCEDURE Prirolio_AddResource(IN p_LibResourceId INT, IN p_WorkTaskId INT, IN p_UserId INT, IN p_ProductionQty DECIMAL(20,8))
BEGIN
  IF NOT EXISTS (SELECT 1 FROM cmocosma WHERE CmoCosMaId = p_WorkTaskId) OR NOT EXISTS (SELECT 1 FROM cmoresli WHERE CmoResLiUi = p_LibResourceId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task or resource not found';
  END IF;
  INSERT INTO cmoresma (CmoCosMaId, CmoPayId, PrjMaId, CorMaId, CmoPaySt, CmoCosAccId, PrjPhId, CmoResLiId, CmoResMaTy, CmoResUm,
    CmoResRate, ProductionBased, CmoResQty, ParentQtyRatio, CmoResMaDefDesc, CmoPayFactor, CmoResManHr, CmoResQtyBilled, CmoResTotal,
    CmoResLiEqpFuelCons, CmoResLiEqpFuelType, CmoResLiEqpMaintCost, CmoResLiEqpOwnCost, CmoResLiEqpRepCost, CmoResLiEqpWearCost,
    CmoResSequence, CmoResMaNotes, AlvariaCrBy, AlvariaCrByDa, AlvariaMoBy, AlvariaMoByDa)
  SELECT c.CmoCosMaId, c.CmoPayId, c.PrjMaId, c.CorMaId, c.CmoPaySt, c.CmoCosAccId, c.PrjPhaId, l.CmoResLiUi, l.CmoResLiTy, l.CmoResLiUm,
    l.CmoResLiBr, IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)),
    IF(IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)) <> 0, IFNULL(p_ProductionQty, 1), IFNULL(c.CmoCosMaQ1, 0) * IFNULL(p_ProductionQty, 1)),
    IF(IFNULL(l.ProductionBased, l.CmoResLiTy IN (100, 200, 210)) <> 0, NULL, IFNULL(p_ProductionQty, 1)),
    1, 0, 0, 0, 0,
    l.CmoResLiEqpFuelCons, l.CmoResLiEqpFuelType, l.CmoResLiEqpMaintCost, l.CmoResLiEqpOwnCost, l.CmoResLiEqpRepCost, l.CmoResLiEqpWearCost,
    l.CmoResLiSequence, l.CmoResLiNotes, p_UserId, NOW(), p_UserId, NOW()
  FROM cmocosma c JOIN cmoresli l ON l.CmoResLiUi = p_LibResourceId WHERE c.CmoCosMaId = p_WorkTaskId;
  CALL Prirolio_CalcCostItem(p_WorkTaskId);
END$$

-- CALL Prirolio_UpdateProjectCostDatabaseItems(task id) (frmPrjCmo.21): refresh a project task from its cost database
-- work task: production rate, hours, crew, plug costs, cost source, trade and resources (ClsPrjCmo.SyncCostItem).
CREATE OR REPLACE PROCEDURE Prirolio_UpdateProjectCostDatabaseItems(IN p_SourceTaskId INT)
BEGIN
  DECLARE v_lib INT;
  DECLARE v_user INT DEFAULT IFNULL(@app_userid, 0);
  SELECT c.CmoCosLibId INTO v_lib FROM cmocosma c JOIN cmocoslib l ON l.CmoCosLibId = c.CmoCosLibId WHERE c.CmoCosMaId = p_SourceTaskId;
  IF v_lib IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The work task has no cost database item';
  END IF;
  UPDATE cmocosma c JOIN cmocoslib l ON l.CmoCosLibId = v_lib SET
    c.CmoCosQtyHr = IFNULL(l.CmoCosLibQ1Hr, 0),
    c.CmoCosMaHr = IFNULL(c.CmoCosMaQ1 / NULLIF(l.CmoCosLibQ1Hr, 0), 0),
    c.ShiftHours = IF(IFNULL(c.ShiftHours, 0) = 0, 8, c.ShiftHours),
    c.CmoCosMaCal = 1, c.CmoCosLabCount = l.CmoCostLibCrew,
    c.CmoCostPlugLabUp = IFNULL(l.CmoCostPlugLabUp, 0), c.CmoCostPlugEqpUp = IFNULL(l.CmoCostPlugEqpUp, 0),
    c.CmoCostPlugMatUp = IFNULL(l.CmoCostPlugMatUp, 0), c.CmoCostPlugSubUp = IFNULL(l.CmoCostPlugSubUp, 0),
    c.CmoCostPlugOthUp = IFNULL(l.CmoCostPlugOthUp, 0), c.CmoCosSource = IFNULL(l.CmoCosSource, 1),
    c.TdeId = IFNULL(l.CmoCosLibTde, c.TdeId), c.AlvariaMoBy = v_user, c.AlvariaMoByDa = NOW()
  WHERE c.CmoCosMaId = p_SourceTaskId;
  UPDATE cmocosma SET CmoCosDay = IFNULL(CmoCosMaHr, 0) / ShiftHours, CmoCosQtyDay = IFNULL(CmoCosMaQ1 / NULLIF(CmoCosDay, 0), 0)
  WHERE CmoCosMaId = p_SourceTaskId;
  DELETE FROM cmoresma WHERE CmoCosMaId = p_SourceTaskId;
  CALL Prirolio_AddLibraryResources(p_SourceTaskId, v_lib, v_user);
  CALL Prirolio_CalcCostItem(p_SourceTaskId);
END$$

-- SP Prirolio_CreateCostDbWorkTask(@p_ItemId) (session variable @app_userid set first): a project task into the cost
-- database; returns its library id.
CREATE OR REPLACE PROCEDURE Prirolio_CreateCostDbWorkTask(IN p_ItemId INT)
BEGIN
  DECLARE v_lib INT;
  CALL Prirolio_TaskToLibrary(p_ItemId, v_lib);
  SELECT v_lib AS WorkTaskId;
END$$

-- SP Prirolio_CreateWorkTaskGroup(@p_PayItemId): a pay item and its tasks into the cost database as a work task group
-- (the group named by the pay item's CmoPayLibId is overwritten); returns the WorkTaskGroupId (modCostDB reads it).
CREATE OR REPLACE PROCEDURE Prirolio_CreateWorkTaskGroup(IN p_PayItemId INT)
BEGIN
  DECLARE v_group, v_task, v_lib, v_seq INT;
  DECLARE v_q1, v_payqt DECIMAL(20,8);
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT CmoCosMaId, IFNULL(CmoCosMaQ1, 0), CmoCosMaSeq FROM cmocosma
    WHERE CmoPayId = p_PayItemId AND IFNULL(CmoPaySt, 1) <> 3 ORDER BY CmoCosMaSeq, CmoCosMaId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  SELECT CmoPayLibId, IFNULL(CmoPayQt, 0) INTO v_group, v_payqt FROM cmopayma WHERE CmoPayId = p_PayItemId;
  IF v_payqt IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Pay item not found';
  END IF;
  IF v_group IS NULL OR NOT EXISTS (SELECT 1 FROM worktask_group WHERE Id = v_group) THEN
    INSERT INTO worktask_group (Active, Created, CreatedBy) VALUES (1, NOW(), IFNULL(@app_userid, 0));
    SET v_group = LAST_INSERT_ID();
    UPDATE cmopayma SET CmoPayLibId = v_group WHERE CmoPayId = p_PayItemId;
  END IF;
  UPDATE worktask_group g JOIN cmopayma p ON p.CmoPayId = p_PayItemId
  SET g.GroupDescription = p.CmoPayDe, g.Um = p.CmoPayUm, g.TradeId = p.TdeId, g.CostSource = IF(IFNULL(p.CmoPayCostSource, 1) = 3, 2, p.CmoPayCostSource)
  WHERE g.Id = v_group;
  DELETE FROM worktask_group_tasks WHERE WorkTaskGroupId = v_group;
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_task, v_q1, v_seq;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_TaskToLibrary(v_task, v_lib); SET v_done = 0;
    INSERT INTO worktask_group_tasks (WorkTaskGroupId, WorkTaskId, ParentQtyRatio, Sequence)
    VALUES (v_group, v_lib, IFNULL(v_q1 / NULLIF(v_payqt, 0), 1), v_seq);
  END LOOP;
  CLOSE cur;
  SELECT v_group AS WorkTaskGroupId;
END$$

-- SP Prirolio_DuplicateWorkTaskGroup(@p_WorkTaskGroupId, @p_UserId): copy of a work task group with its task list.
CREATE OR REPLACE PROCEDURE Prirolio_DuplicateWorkTaskGroup(IN p_WorkTaskGroupId INT, IN p_UserId INT)
BEGIN
  DECLARE v_new INT;
  IF NOT EXISTS (SELECT 1 FROM worktask_group WHERE Id = p_WorkTaskGroupId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task group not found';
  END IF;
  DROP TEMPORARY TABLE IF EXISTS tmp_copy_group;
  CREATE TEMPORARY TABLE tmp_copy_group AS SELECT * FROM worktask_group WHERE Id = p_WorkTaskGroupId;
  UPDATE tmp_copy_group SET Id = 0, GroupDescription = CONCAT(IFNULL(GroupDescription, ''), ' (Copy)'), Created = NOW(), CreatedBy = p_UserId;
  INSERT INTO worktask_group SELECT * FROM tmp_copy_group;
  SET v_new = LAST_INSERT_ID();
  DROP TEMPORARY TABLE tmp_copy_group;
  INSERT INTO worktask_group_tasks (WorkTaskGroupId, WorkTaskId, ParentQtyRatio, Sequence, Notes)
  SELECT v_new, WorkTaskId, ParentQtyRatio, Sequence, Notes FROM worktask_group_tasks WHERE WorkTaskGroupId = p_WorkTaskGroupId ORDER BY Id;
END$$

-- SP Prirolio_DuplicateWorkTask(@p_WorkTaskId, @p_UserId): copy of a cost database work task with its resources.
CREATE OR REPLACE PROCEDURE Prirolio_DuplicateWorkTask(IN p_WorkTaskId INT, IN p_UserId INT)
BEGIN
  DECLARE v_new INT;
  IF NOT EXISTS (SELECT 1 FROM cmocoslib WHERE CmoCosLibId = p_WorkTaskId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Work task not found';
  END IF;
  DROP TEMPORARY TABLE IF EXISTS tmp_copy_lib;
  CREATE TEMPORARY TABLE tmp_copy_lib AS SELECT * FROM cmocoslib WHERE CmoCosLibId = p_WorkTaskId;
  UPDATE tmp_copy_lib SET CmoCosLibId = 0, CmoCosLibDe = CONCAT(IFNULL(CmoCosLibDe, ''), ' (Copy)'), AlvariaCrBy = p_UserId, AlvariaMoBy = p_UserId;
  INSERT INTO cmocoslib SELECT * FROM tmp_copy_lib;
  SET v_new = LAST_INSERT_ID();
  DROP TEMPORARY TABLE tmp_copy_lib;
  INSERT INTO worktask_resources (WorkTaskId, ResourceId, ResourceQty, ParentQtyRatio, Notes)
  SELECT v_new, ResourceId, ResourceQty, ParentQtyRatio, Notes FROM worktask_resources WHERE WorkTaskId = p_WorkTaskId ORDER BY Id;
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- Quotes (frmPrjCmo.12/.13, ClsPrjCmo). Resource quotes (qtema_res) set the awarded unit price as the rate of the
-- project's resources of that library item (same phase, or either without one); pay / task quotes (qtema_pay,
-- QteItemType 1 = pay item, 2 = task; CmoResLiId holds the item id) become the item's subcontract quote, cost source 3.

-- CALL Prirolio_QuoteAwardItem(RfqMaCnId, UserId)
CREATE OR REPLACE PROCEDURE Prirolio_QuoteAwardItem(IN p_RfqMaCnId INT, IN p_UserId INT)
BEGIN
  DECLARE v_rfq, v_prj, v_co INT;
  SELECT RfqMaId, PrjMaId, IFNULL(CorMaId, 0) INTO v_rfq, v_prj, v_co FROM rfqmacn WHERE RfqMaCnId = p_RfqMaCnId;
  IF v_rfq IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Quote not found';
  END IF;
  UPDATE cmoresma r JOIN qtema_res q ON q.RfqCnId = p_RfqMaCnId AND q.CmoResLiId = r.CmoResLiId
      AND (q.PrjPhId IS NULL OR r.PrjPhId IS NULL OR q.PrjPhId = r.PrjPhId)
  SET r.CmoResRate = IFNULL(q.QteMaUp, 0), r.RfqMaCnId = p_RfqMaCnId, r.QteAward = 1, r.AlvariaMoBy = p_UserId, r.AlvariaMoByDa = NOW()
  WHERE r.PrjMaId = v_prj AND IFNULL(r.CorMaId, 0) = v_co AND (IFNULL(q.QteMaUp, 0) <> 0 OR IFNULL(q.QteMaFreeItem, 0) <> 0);
  UPDATE qtema_res SET QteAward = IF(RfqCnId = p_RfqMaCnId, 1, 0) WHERE RfqMaId = v_rfq;

  UPDATE cmopayma p JOIN qtema_pay q ON q.RfqCnId = p_RfqMaCnId AND q.QteItemType = 1 AND q.CmoResLiId = p.CmoPayId
  SET p.CmoPayCostQuoteSubUp = IFNULL(q.QteMaUp, 0), p.CmoPayCostQuoteMatUp = 0, p.CmoPayCostSource = 3, p.RfqCnId = p_RfqMaCnId,
      p.RfqMaId = v_rfq, p.AlvariaMoBy = p_UserId, p.AlvariaMoByDa = NOW();
  UPDATE cmocosma c JOIN qtema_pay q ON q.RfqCnId = p_RfqMaCnId AND q.QteItemType = 2 AND q.CmoResLiId = c.CmoCosMaId
  SET c.CmoCostQuoteSubUp = IFNULL(q.QteMaUp, 0), c.CmoCostQuoteMatUp = 0, c.CmoCosSource = 3, c.RfqCnId = p_RfqMaCnId,
      c.RfqMaId = v_rfq, c.AlvariaMoBy = p_UserId;
  UPDATE qtema_pay SET QteAward = IF(RfqCnId = p_RfqMaCnId, 1, 0) WHERE RfqMaId = v_rfq;

  UPDATE rfqmacn SET RfqQteAward = IF(RfqMaCnId = p_RfqMaCnId, 1, 0),
    RfqMaCnStatus = IF(RfqMaCnId = p_RfqMaCnId, 77, RfqMaCnStatus), AlvariaMoBy = p_UserId
  WHERE RfqMaId = v_rfq;
  UPDATE rfqmacn SET RfqQteTot = (SELECT IFNULL(SUM(QteMaTot), 0) FROM qtema_res WHERE RfqCnId = p_RfqMaCnId)
                               + (SELECT IFNULL(SUM(QteMaTot), 0) FROM qtema_pay WHERE RfqCnId = p_RfqMaCnId)
  WHERE RfqMaCnId = p_RfqMaCnId;
  CALL Prirolio_CalcProjectDetails(v_prj, v_co, '%');
END$$

-- CALL Prirolio_QuoteUnaward(RfqMaCnId, UserId): resources go back to the library rate, quoted items to detail costs.
CREATE OR REPLACE PROCEDURE Prirolio_QuoteUnaward(IN p_RfqMaCnId INT, IN p_UserId INT)
BEGIN
  DECLARE v_rfq, v_prj, v_co INT;
  SELECT RfqMaId, PrjMaId, IFNULL(CorMaId, 0) INTO v_rfq, v_prj, v_co FROM rfqmacn WHERE RfqMaCnId = p_RfqMaCnId;
  IF v_rfq IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Quote not found';
  END IF;
  UPDATE cmoresma r JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId
  SET r.CmoResRate = l.CmoResLiBr, r.RfqMaCnId = NULL, r.QteAward = 0, r.AlvariaMoBy = p_UserId, r.AlvariaMoByDa = NOW()
  WHERE r.PrjMaId = v_prj AND IFNULL(r.CorMaId, 0) = v_co
    AND (r.RfqMaCnId = p_RfqMaCnId OR (r.QteAward = 1 AND r.CmoResLiId IN (SELECT CmoResLiId FROM qtema_res WHERE RfqCnId = p_RfqMaCnId)));
  UPDATE cmopayma SET CmoPayCostQuoteSubUp = 0, CmoPayCostQuoteMatUp = 0, CmoPayCostSource = 1, RfqCnId = NULL,
    AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW()
  WHERE RfqCnId = p_RfqMaCnId;
  UPDATE cmocosma SET CmoCostQuoteSubUp = 0, CmoCostQuoteMatUp = 0, CmoCosSource = 1, RfqCnId = NULL, AlvariaMoBy = p_UserId
  WHERE RfqCnId = p_RfqMaCnId;
  UPDATE qtema_res SET QteAward = 0 WHERE RfqCnId = p_RfqMaCnId;
  UPDATE qtema_pay SET QteAward = 0 WHERE RfqCnId = p_RfqMaCnId;
  UPDATE rfqmacn SET RfqQteAward = 0, AlvariaMoBy = p_UserId WHERE RfqMaCnId = p_RfqMaCnId;
  CALL Prirolio_CalcProjectDetails(v_prj, v_co, '%');
END$$

-- CALL Prirolio_CalcResourceQuote(RfqMaCnId, UserId) (RFQ type 3, ClsPrjCmo.UpdateResourceQuote): each quoted resource's
-- quantity from the project's use of it (hours for types 100/200/210, else the rounded quantity), total = qty x unit
-- price, then the quote is awarded.
CREATE OR REPLACE PROCEDURE Prirolio_CalcResourceQuote(IN p_RfqMaCnId INT, IN p_UserId INT)
BEGIN
  DECLARE v_prj, v_co INT;
  SELECT PrjMaId, IFNULL(CorMaId, 0) INTO v_prj, v_co FROM rfqmacn WHERE RfqMaCnId = p_RfqMaCnId;
  IF v_prj IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Quote not found';
  END IF;
  UPDATE qtema_res q
    JOIN (SELECT CmoResLiId, MAX(CmoResMaTy) ty, SUM(TotalHours) hrs, SUM(TotalQty) qty FROM v_resqtetot
          WHERE PrjMaId = v_prj AND ChangeOrder = v_co GROUP BY CmoResLiId) u ON u.CmoResLiId = q.CmoResLiId
    JOIN cmoresli l ON l.CmoResLiUi = q.CmoResLiId
  SET q.QteItemType = 3,
      q.CmoResLiDe = IFNULL(q.CmoResLiDe, l.CmoResLiDe),
      q.CmoResLiUm = IF(u.ty IN (100, 200, 210), 'HR', l.CmoResLiUm),
      q.QteMaQty = IF(u.ty IN (100, 200, 210), u.hrs, ROUND(u.qty, 0)),
      q.QteMaTot = IF(u.ty IN (100, 200, 210), u.hrs, ROUND(u.qty, 0)) * IFNULL(q.QteMaUp, 0),
      q.AlvariaMoBy = p_UserId
  WHERE q.RfqCnId = p_RfqMaCnId;
  CALL Prirolio_QuoteAwardItem(p_RfqMaCnId, p_UserId);
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- CALL Prirolio_CalcSoftCosts(@p_ProjectId) (clsProjectSoftCost): every soft-cost markup of calculation type 4 adds
-- ProjectSoftCostValue percent of the cost categories it is based on, per task (item type 2) for detail-costed pay
-- items and per pay item (item type 1) for the others; item rows are made only for markups with CalcItem 1. Task and
-- pay item soft costs, markup amounts and project totals follow.
CREATE OR REPLACE PROCEDURE Prirolio_CalcSoftCosts(IN p_ProjectId INT)
BEGIN
  DECLARE v_co INT;
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT DISTINCT IFNULL(CorMaId, 0) FROM cmopayma WHERE PrjMaId = p_ProjectId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;

  -- the costs the soft costs rest on are brought up to date first (the soft-cost screen calls this alone)
  OPEN cur;
  c: LOOP
    FETCH cur INTO v_co;
    IF v_done THEN LEAVE c; END IF;
    CALL Prirolio_CalcProjectDetails(p_ProjectId, v_co, '%'); SET v_done = 0;
  END LOOP;
  CLOSE cur;

  DELETE i FROM projectsoftcostitems i LEFT JOIN cmocosma c ON c.CmoCosMaId = i.PayItemId
  WHERE i.ProjectId = p_ProjectId AND i.ProjectSoftCostItemType = 2 AND c.CmoCosMaId IS NULL;
  DELETE i FROM projectsoftcostitems i LEFT JOIN cmopayma p ON p.CmoPayId = i.PayItemId
  WHERE i.ProjectId = p_ProjectId AND i.ProjectSoftCostItemType = 1 AND p.CmoPayId IS NULL;
  DELETE i FROM projectsoftcostitems i LEFT JOIN projectsoftcost s ON s.ProjectSoftCostId = i.ProjectSoftCostId
  WHERE i.ProjectId = p_ProjectId AND (s.ProjectSoftCostId IS NULL OR s.ProjectSoftCostCalcType <> 4);

  -- task rows (detail-costed pay items)
  INSERT IGNORE INTO projectsoftcostitems (ProjectSoftCostId, ProjectId, PayItemId, ProjectSoftCostItemType, ProjectSoftCostCalcType, ProjectSoftCostItemAmount)
  SELECT s.ProjectSoftCostId, p_ProjectId, c.CmoCosMaId, 2, s.ProjectSoftCostType, 0
  FROM projectsoftcost s JOIN cmocosma c ON c.PrjMaId = p_ProjectId JOIN cmopayma p ON p.CmoPayId = c.CmoPayId
  WHERE s.ProjectId = p_ProjectId AND s.ProjectSoftCostCalcType = 4 AND s.ProjectSoftCostCalcItem = 1 AND IFNULL(p.CmoPayCostSource, 1) = 1;
  UPDATE projectsoftcostitems i JOIN projectsoftcost s ON s.ProjectSoftCostId = i.ProjectSoftCostId JOIN cmocosma c ON c.CmoCosMaId = i.PayItemId
  SET i.SoftCostLab = IF(s.ProjectSoftCostCalcBasisLabor = 0, 0, IFNULL(c.CmoPayCostLab, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100,
      i.SoftCostEqp = IF(s.ProjectSoftCostCalcBasisEquip = 0, 0, IFNULL(c.CmoPayCostEqp, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100,
      i.SoftCostMat = IF(s.ProjectSoftCostCalcBasisMaterial = 0, 0, IFNULL(c.CmoPayCostMat, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100,
      i.SoftCostSub = IF(s.ProjectSoftCostCalcBasisSubcontract = 0, 0, IFNULL(c.CmoPayCostSub, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100,
      i.SoftCostOth = IF(s.ProjectSoftCostCalcBasisOther = 0, 0, IFNULL(c.CmoPayCostOth, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100
  WHERE i.ProjectId = p_ProjectId AND i.ProjectSoftCostItemType = 2;
  UPDATE projectsoftcostitems SET ProjectSoftCostItemAmount = IFNULL(SoftCostLab, 0) + IFNULL(SoftCostEqp, 0) + IFNULL(SoftCostMat, 0)
    + IFNULL(SoftCostSub, 0) + IFNULL(SoftCostOth, 0)
  WHERE ProjectId = p_ProjectId AND ProjectSoftCostItemType = 2;
  UPDATE cmocosma c LEFT JOIN (SELECT PayItemId, SUM(SoftCostLab) lab, SUM(SoftCostEqp) eqp, SUM(SoftCostMat) mat, SUM(SoftCostSub) sub,
      SUM(SoftCostOth) oth, SUM(ProjectSoftCostItemAmount) amt FROM projectsoftcostitems
      WHERE ProjectId = p_ProjectId AND ProjectSoftCostItemType = 2 GROUP BY PayItemId) t ON t.PayItemId = c.CmoCosMaId
  SET c.SoftCostLab = IFNULL(t.lab, 0), c.SoftCostEqp = IFNULL(t.eqp, 0), c.SoftCostMat = IFNULL(t.mat, 0), c.SoftCostSub = IFNULL(t.sub, 0),
      c.SoftCostOth = IFNULL(t.oth, 0), c.SoftCostAmount = IFNULL(t.amt, 0)
  WHERE c.PrjMaId = p_ProjectId;

  -- pay item rows: detail-costed items sum their active tasks, the others use their own cost categories
  INSERT IGNORE INTO projectsoftcostitems (ProjectSoftCostId, ProjectId, PayItemId, ProjectSoftCostItemType, ProjectSoftCostCalcType, ProjectSoftCostItemAmount)
  SELECT s.ProjectSoftCostId, p_ProjectId, p.CmoPayId, 1, s.ProjectSoftCostType, 0
  FROM projectsoftcost s JOIN cmopayma p ON p.PrjMaId = p_ProjectId
  WHERE s.ProjectId = p_ProjectId AND s.ProjectSoftCostCalcType = 4 AND s.ProjectSoftCostCalcItem = 1 AND IFNULL(p.CmoPayCostTot, 0) <> 0;
  UPDATE projectsoftcostitems i JOIN projectsoftcost s ON s.ProjectSoftCostId = i.ProjectSoftCostId JOIN cmopayma p ON p.CmoPayId = i.PayItemId
    LEFT JOIN (SELECT x.ProjectSoftCostId, c.CmoPayId, SUM(x.SoftCostLab) lab, SUM(x.SoftCostEqp) eqp, SUM(x.SoftCostMat) mat,
        SUM(x.SoftCostSub) sub, SUM(x.SoftCostOth) oth
      FROM projectsoftcostitems x JOIN cmocosma c ON c.CmoCosMaId = x.PayItemId
      WHERE x.ProjectId = p_ProjectId AND x.ProjectSoftCostItemType = 2 AND IFNULL(c.CmoPaySt, 1) <> 3
      GROUP BY x.ProjectSoftCostId, c.CmoPayId) t ON t.ProjectSoftCostId = i.ProjectSoftCostId AND t.CmoPayId = i.PayItemId
  SET i.SoftCostLab = IF(IFNULL(p.CmoPayCostSource, 1) = 1, IFNULL(t.lab, 0),
                         IF(s.ProjectSoftCostCalcBasisLabor = 0, 0, IFNULL(p.CmoPayCostLab, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100),
      i.SoftCostEqp = IF(IFNULL(p.CmoPayCostSource, 1) = 1, IFNULL(t.eqp, 0),
                         IF(s.ProjectSoftCostCalcBasisEquip = 0, 0, IFNULL(p.CmoPayCostEqp, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100),
      i.SoftCostMat = IF(IFNULL(p.CmoPayCostSource, 1) = 1, IFNULL(t.mat, 0),
                         IF(s.ProjectSoftCostCalcBasisMaterial = 0, 0, IFNULL(p.CmoPayCostMat, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100),
      i.SoftCostSub = IF(IFNULL(p.CmoPayCostSource, 1) = 1, IFNULL(t.sub, 0),
                         IF(s.ProjectSoftCostCalcBasisSubcontract = 0, 0, IFNULL(p.CmoPayCostSub, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100),
      i.SoftCostOth = IF(IFNULL(p.CmoPayCostSource, 1) = 1, IFNULL(t.oth, 0),
                         IF(s.ProjectSoftCostCalcBasisOther = 0, 0, IFNULL(p.CmoPayCostOth, 0)) * IFNULL(s.ProjectSoftCostValue, 0) / 100)
  WHERE i.ProjectId = p_ProjectId AND i.ProjectSoftCostItemType = 1;
  UPDATE projectsoftcostitems SET ProjectSoftCostItemAmount = IFNULL(SoftCostLab, 0) + IFNULL(SoftCostEqp, 0) + IFNULL(SoftCostMat, 0)
    + IFNULL(SoftCostSub, 0) + IFNULL(SoftCostOth, 0)
  WHERE ProjectId = p_ProjectId AND ProjectSoftCostItemType = 1;
  UPDATE cmopayma p LEFT JOIN (SELECT PayItemId, SUM(SoftCostLab) lab, SUM(SoftCostEqp) eqp, SUM(SoftCostMat) mat, SUM(SoftCostSub) sub,
      SUM(SoftCostOth) oth, SUM(ProjectSoftCostItemAmount) amt FROM projectsoftcostitems
      WHERE ProjectId = p_ProjectId AND ProjectSoftCostItemType = 1 GROUP BY PayItemId) t ON t.PayItemId = p.CmoPayId
  SET p.SoftCostLab = IFNULL(t.lab, 0), p.SoftCostEqp = IFNULL(t.eqp, 0), p.SoftCostMat = IFNULL(t.mat, 0), p.SoftCostSub = IFNULL(t.sub, 0),
      p.SoftCostOth = IFNULL(t.oth, 0), p.PayItemSoftCostAmount = IFNULL(t.amt, 0)
  WHERE p.PrjMaId = p_ProjectId;

  -- the markups' totals (active items only)
  UPDATE projectsoftcost s LEFT JOIN (SELECT i.ProjectSoftCostId, SUM(i.SoftCostLab) lab, SUM(i.SoftCostEqp) eqp, SUM(i.SoftCostMat) mat,
      SUM(i.SoftCostSub) sub, SUM(i.SoftCostOth) oth, SUM(i.ProjectSoftCostItemAmount) amt,
      SUM(IFNULL(p.CmoPayCostLab, 0) * (s2.ProjectSoftCostCalcBasisLabor <> 0) + IFNULL(p.CmoPayCostEqp, 0) * (s2.ProjectSoftCostCalcBasisEquip <> 0)
        + IFNULL(p.CmoPayCostMat, 0) * (s2.ProjectSoftCostCalcBasisMaterial <> 0) + IFNULL(p.CmoPayCostSub, 0) * (s2.ProjectSoftCostCalcBasisSubcontract <> 0)
        + IFNULL(p.CmoPayCostOth, 0) * (s2.ProjectSoftCostCalcBasisOther <> 0)) basis
    FROM projectsoftcostitems i JOIN cmopayma p ON p.CmoPayId = i.PayItemId JOIN projectsoftcost s2 ON s2.ProjectSoftCostId = i.ProjectSoftCostId
    WHERE i.ProjectId = p_ProjectId AND i.ProjectSoftCostItemType = 1 AND p.CmoPaySt = 1
    GROUP BY i.ProjectSoftCostId) t ON t.ProjectSoftCostId = s.ProjectSoftCostId
  SET s.SoftCostLab = IFNULL(t.lab, 0), s.SoftCostEqp = IFNULL(t.eqp, 0), s.SoftCostMat = IFNULL(t.mat, 0), s.SoftCostSub = IFNULL(t.sub, 0),
      s.SoftCostOth = IFNULL(t.oth, 0), s.ProjectSoftCostAmount = IFNULL(t.amt, 0), s.ProjectSoftCostBasisAmount = IFNULL(t.basis, 0)
  WHERE s.ProjectId = p_ProjectId AND s.ProjectSoftCostCalcType = 4;

  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_co;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_CalcProjectDetails(p_ProjectId, v_co, '%'); SET v_done = 0;
  END LOOP;
  CLOSE cur;
END$$

-- CALL PriroLioImportSoftCost(@parProjectId, @parProjectLibSoftCostId): a default soft-cost markup of the library into the
-- project, once (modPrirolio.2.ImportSoftCosts calls it for every library row).
CREATE OR REPLACE PROCEDURE PriroLioImportSoftCost(IN p_ProjectId INT, IN p_LibId INT)
BEGIN
  INSERT INTO projectsoftcost (ProjectId, ProjectSoftCostLibId, ProjectSoftCostDesc, ProjectSoftCostNotes, ProjectSoftCostSequence, ProjectSoftCostType,
    ProjectSoftCostCalcType, ProjectSoftCostCalcItem, ProjectSoftCostValue, ProjectSoftCostCalcBasisLabor, ProjectSoftCostCalcBasisEquip,
    ProjectSoftCostCalcBasisMaterial, ProjectSoftCostCalcBasisSubcontract, ProjectSoftCostCalcBasisOther, ProjectSoftCostAmount,
    SoftCostLab, SoftCostEqp, SoftCostMat, SoftCostSub, SoftCostOth)
  SELECT p_ProjectId, l.ProjectSoftCostLibId, l.ProjectSoftCostDesc, l.ProjectSoftCostNotes, l.ProjectSoftCostSequence, IFNULL(l.ProjectSoftCostType, 1),
    IFNULL(l.ProjectSoftCostCalcType, 2), IFNULL(l.ProjectSoftCostCalcItem, 1), IFNULL(l.ProjectSoftCostValue, 0),
    IFNULL(l.ProjectSoftCostCalcBasisLabor, 1), IFNULL(l.ProjectSoftCostCalcBasisEquip, 1), IFNULL(l.ProjectSoftCostCalcBasisMaterial, 1),
    IFNULL(l.ProjectSoftCostCalcBasisSubcontract, 1), IFNULL(l.ProjectSoftCostCalcBasisOther, 1), 0, 0, 0, 0, 0, 0
  FROM projectsoftcostlibrary l
  WHERE l.ProjectSoftCostLibId = p_LibId AND IFNULL(l.ProjectSoftCostDefault, 0) = 1
    AND NOT EXISTS (SELECT 1 FROM projectsoftcost s WHERE s.ProjectId = p_ProjectId AND s.ProjectSoftCostLibId = p_LibId);
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- Fuel. An equipment rate is fuel use per hour x fuel price + maintenance + ownership + repair + wear
-- (ClsPrjCmo.UpdateFuelItems); a resource whose parts are all zero keeps its rate.

-- CALL PriroLioCreateFuelRates(ProjectId): the project's fuel price rows from the fuel library.
CREATE OR REPLACE PROCEDURE PriroLioCreateFuelRates(IN p_ProjectId INT)
BEGIN
  INSERT INTO cmoresmafuel (PrjMaId, CorMaId, CmoResLiFuelId, CmoResMaFuelRate, CmoResMaFuelConsTotal, CmoResMaFuelTotal)
  SELECT p_ProjectId, 0, f.CmoResLiFuelId, IFNULL(f.CmoResLiFuelRate, 0), 0, 0
  FROM cmoreslifuel f
  WHERE NOT EXISTS (SELECT 1 FROM cmoresmafuel x WHERE x.PrjMaId = p_ProjectId AND x.CmoResLiFuelId = f.CmoResLiFuelId);
END$$

-- CALL Prirolio_CalcProjectFuelRates(ProjectId, EstimateId): equipment rates from the project's fuel prices, then the
-- estimate / change order, then fuel use and cost per fuel.
CREATE OR REPLACE PROCEDURE Prirolio_CalcProjectFuelRates(IN p_ProjectId INT, IN p_EstimateId INT)
BEGIN
  CALL PriroLioCreateFuelRates(p_ProjectId);
  UPDATE cmoresma r JOIN cmoresmafuel f ON f.PrjMaId = r.PrjMaId AND f.CmoResLiFuelId = r.CmoResLiEqpFuelType
  SET r.CmoResRate = IF(IFNULL(r.CmoResLiEqpFuelCons, 0) * IFNULL(f.CmoResMaFuelRate, 0) + IFNULL(r.CmoResLiEqpMaintCost, 0) + IFNULL(r.CmoResLiEqpOwnCost, 0)
                        + IFNULL(r.CmoResLiEqpRepCost, 0) + IFNULL(r.CmoResLiEqpWearCost, 0) = 0, r.CmoResRate,
                        IFNULL(r.CmoResLiEqpFuelCons, 0) * IFNULL(f.CmoResMaFuelRate, 0) + IFNULL(r.CmoResLiEqpMaintCost, 0) + IFNULL(r.CmoResLiEqpOwnCost, 0)
                        + IFNULL(r.CmoResLiEqpRepCost, 0) + IFNULL(r.CmoResLiEqpWearCost, 0)),
      r.CmoResLiEqpFuelCost = IFNULL(r.CmoResLiEqpFuelCons, 0) * IFNULL(f.CmoResMaFuelRate, 0)
  WHERE r.PrjMaId = p_ProjectId AND IFNULL(r.CorMaId, 0) = IFNULL(p_EstimateId, 0) AND r.CmoResMaTy IN (200, 210) AND IFNULL(r.QteAward, 0) <> 1;
  CALL Prirolio_CalcProjectDetails(p_ProjectId, p_EstimateId, '%');
  UPDATE cmoresmafuel f SET
    CmoResMaFuelConsTotal = (SELECT IFNULL(SUM(r.CmoResLiEqpFuelConsTotal), 0) FROM cmoresma r
                             WHERE r.PrjMaId = f.PrjMaId AND r.CmoResLiEqpFuelType = f.CmoResLiFuelId AND r.CmoResMaTy IN (200, 210)
                               AND IFNULL(r.CmoPaySt, 1) <> 3),
    CmoResMaFuelTotal = CmoResMaFuelConsTotal * IFNULL(CmoResMaFuelRate, 0)
  WHERE f.PrjMaId = p_ProjectId;
END$$

-- SP Prirolio_UpdateCostDBFuelRates(@p_FuelId) (diaCostDBFuel, after cmoresli.FuelRate was set): library equipment rates.
CREATE OR REPLACE PROCEDURE Prirolio_UpdateCostDBFuelRates(IN p_FuelId INT)
BEGIN
  UPDATE cmoresli SET
    CmoResLiEqpFuelCost = IFNULL(CmoResLiEqpFuelCons, 0) * IFNULL(FuelRate, 0),
    CmoResLiBr = IF(CmoResLiEqpFuelCost + IFNULL(CmoResLiEqpMaintCost, 0) + IFNULL(CmoResLiEqpOwnCost, 0) + IFNULL(CmoResLiEqpRepCost, 0)
                    + IFNULL(CmoResLiEqpWearCost, 0) = 0, CmoResLiBr,
                    CmoResLiEqpFuelCost + IFNULL(CmoResLiEqpMaintCost, 0) + IFNULL(CmoResLiEqpOwnCost, 0) + IFNULL(CmoResLiEqpRepCost, 0)
                    + IFNULL(CmoResLiEqpWearCost, 0))
  WHERE CmoResLiEqpFuelType = p_FuelId AND CmoResLiTy IN (200, 210);
END$$

-- SP Prirolio_UpdateResourceRate(@p_ResourceId, @p_UserId): a library rate change reaches the resources of the cost
-- database (template) projects and of projects still being estimated (status group 1); awarded quote rates stay.
CREATE OR REPLACE PROCEDURE Prirolio_UpdateResourceRate(IN p_ResourceId INT, IN p_UserId INT)
BEGIN
  DECLARE v_prj, v_co INT;
  DECLARE v_done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT DISTINCT PrjMaId, IFNULL(CorMaId, 0) FROM cmoresma WHERE CmoResLiId = p_ResourceId AND AlvariaMoByDa >= NOW() - INTERVAL 1 MINUTE
    AND AlvariaMoBy = p_UserId;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET v_done = 1;
  UPDATE cmoresma r JOIN cmoresli l ON l.CmoResLiUi = r.CmoResLiId JOIN prjma j ON j.PrjMaId = r.PrjMaId LEFT JOIN prjstph s ON s.PrjStPhId = j.PrjStPhId
  SET r.CmoResRate = l.CmoResLiBr, r.CmoResUm = l.CmoResLiUm, r.CmoResLiEqpFuelCons = l.CmoResLiEqpFuelCons, r.CmoResLiEqpFuelType = l.CmoResLiEqpFuelType,
      r.CmoResLiEqpMaintCost = l.CmoResLiEqpMaintCost, r.CmoResLiEqpOwnCost = l.CmoResLiEqpOwnCost, r.CmoResLiEqpRepCost = l.CmoResLiEqpRepCost,
      r.CmoResLiEqpWearCost = l.CmoResLiEqpWearCost, r.AlvariaMoBy = p_UserId, r.AlvariaMoByDa = NOW()
  WHERE r.CmoResLiId = p_ResourceId AND IFNULL(r.QteAward, 0) <> 1 AND (j.PrjTyId = 0 OR IFNULL(s.PrjStId, 1) = 1);
  SET v_done = 0;
  OPEN cur;
  l: LOOP
    FETCH cur INTO v_prj, v_co;
    IF v_done THEN LEAVE l; END IF;
    CALL Prirolio_CalcProjectDetails(v_prj, v_co, '%'); SET v_done = 0;
  END LOOP;
  CLOSE cur;
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- CALL Prirolio_CalcProjectBilling(ProjectId) (xucInvoice): retention from each invoice's percentage, invoice totals and
-- previous billing, each pay item's billed and remaining figures, the project's billed total.
CREATE OR REPLACE PROCEDURE Prirolio_CalcProjectBilling(IN p_ProjectId INT)
BEGIN
  DECLARE v_orig, v_chg DECIMAL(20,8) DEFAULT 0;
  UPDATE ariitems i JOIN arima a ON a.AriMaId = i.AriMaId
  SET i.AriItemRetTot = IFNULL(i.AriItemTot, 0) * IFNULL(a.AriMaRetPer, 0) / 100,
      i.AriItemRetTotStoredMat = IFNULL(i.AriItemTotStoredMat, 0) * IFNULL(a.AriMaRetPer, 0) / 100
  WHERE a.PrjMaId = p_ProjectId;
  SELECT IFNULL(SUM(CmoPayTot), 0) INTO v_orig FROM cmopayma WHERE PrjMaId = p_ProjectId AND IFNULL(CorMaId, 0) = 0 AND CmoPaySt = 1 AND IFNULL(CmoPayType, 1) <> 3;
  SELECT IFNULL(SUM(CorMaTotal), 0) INTO v_chg FROM corma WHERE PrjMaId = p_ProjectId AND CorMaDaApp IS NOT NULL;
  UPDATE arima a SET
    AriMaTot = (SELECT IFNULL(SUM(AriItemTot), 0) FROM ariitems WHERE AriMaId = a.AriMaId),
    AriMaTotStoredMat = (SELECT IFNULL(SUM(AriItemTotStoredMat), 0) FROM ariitems WHERE AriMaId = a.AriMaId),
    AriMaRetTot = (SELECT IFNULL(SUM(AriItemRetTot), 0) FROM ariitems WHERE AriMaId = a.AriMaId),
    AriMaRetTotStoredMat = (SELECT IFNULL(SUM(AriItemRetTotStoredMat), 0) FROM ariitems WHERE AriMaId = a.AriMaId),
    AriMaInvTot = AriMaTot + AriMaTotStoredMat - AriMaRetTot - AriMaRetTotStoredMat,
    AriMaPrjContract = IFNULL((SELECT PrjMaContPriceOriginal FROM prjma WHERE PrjMaId = p_ProjectId), v_orig),
    AriMaPrjChgPrice = v_chg,
    AriMaPrjTot = AriMaPrjContract + v_chg
  WHERE a.PrjMaId = p_ProjectId;
  UPDATE arima a JOIN (SELECT x.AriMaId,
        (SELECT IFNULL(SUM(y.AriMaTot), 0) FROM arima y WHERE y.PrjMaId = x.PrjMaId AND (y.AriMaDate < x.AriMaDate OR (y.AriMaDate <=> x.AriMaDate AND y.AriMaId < x.AriMaId))) prev,
        (SELECT IFNULL(SUM(y.AriMaRetTot), 0) FROM arima y WHERE y.PrjMaId = x.PrjMaId AND (y.AriMaDate < x.AriMaDate OR (y.AriMaDate <=> x.AriMaDate AND y.AriMaId < x.AriMaId))) prevret,
        (SELECT COUNT(*) FROM arima y WHERE y.PrjMaId = x.PrjMaId AND (y.AriMaDate < x.AriMaDate OR (y.AriMaDate <=> x.AriMaDate AND y.AriMaId < x.AriMaId))) prevcnt
      FROM arima x WHERE x.PrjMaId = p_ProjectId) p ON p.AriMaId = a.AriMaId
  SET a.AriMaPrevBilled = p.prev, a.AriMaPrevRetTot = p.prevret, a.AriMaPrevInv = p.prevcnt,
      a.AriMaPrjRem = IFNULL(a.AriMaPrjTot, 0) - p.prev - IFNULL(a.AriMaTot, 0);
  UPDATE cmopayma p LEFT JOIN (SELECT CmoPayId, SUM(IFNULL(AriItemQty, 0)) q, SUM(IFNULL(AriItemTot, 0)) t, SUM(IFNULL(AriItemRetTot, 0)) ret,
      SUM(IFNULL(AriItemTotStoredMat, 0)) sm FROM ariitems WHERE PrjMaId = p_ProjectId GROUP BY CmoPayId) b ON b.CmoPayId = p.CmoPayId
  SET p.CmoPayQtyBilled = IFNULL(b.q, 0), p.CmoPayTotBilled = IFNULL(b.t, 0), p.CmoPayRetTot = IFNULL(b.ret, 0),
      p.CmoPayTotBilledStoredMat = IFNULL(b.sm, 0), p.CmoPayQtyRem = IFNULL(p.CmoPayQt, 0) - IFNULL(b.q, 0),
      p.CmoPayTotRem = IFNULL(p.CmoPayTot, 0) - IFNULL(b.t, 0),
      p.CmoPayPerBilled = IFNULL(IFNULL(b.t, 0) / NULLIF(p.CmoPayTot, 0) * 100, 0)
  WHERE p.PrjMaId = p_ProjectId;
  UPDATE prjma SET
    PrjMaContBilled = (SELECT IFNULL(SUM(AriMaTot), 0) FROM arima WHERE PrjMaId = p_ProjectId),
    PrjMaTotBilledStoredMat = (SELECT IFNULL(SUM(AriMaTotStoredMat), 0) FROM arima WHERE PrjMaId = p_ProjectId),
    PrjMaRetTotal = (SELECT IFNULL(SUM(AriMaRetTot), 0) + IFNULL(SUM(AriMaRetTotStoredMat), 0) FROM arima WHERE PrjMaId = p_ProjectId),
    PrjMaContRem = IFNULL(PrjMaContPrice, 0) - PrjMaContBilled
  WHERE PrjMaId = p_ProjectId;
END$$

-- CALL Prirolio_CalcCostAccounts(ProjectId) (frmPrjCosAcc): tasks and resources without a cost account take their
-- parent's; an account with quantity source 1 (installation) takes the quantity of its tasks; then each account's
-- budget (its active resources, by type) and actuals (its time and resource entries), as vwprjestvsact has them.
CREATE OR REPLACE PROCEDURE Prirolio_CalcCostAccounts(IN p_ProjectId INT)
BEGIN
  UPDATE cmocosma c JOIN cmopayma p ON p.CmoPayId = c.CmoPayId SET c.CmoCosAccId = p.CmoCosAccId
  WHERE c.PrjMaId = p_ProjectId AND c.CmoCosAccId IS NULL AND p.CmoCosAccId IS NOT NULL;
  UPDATE cmoresma r JOIN cmocosma c ON c.CmoCosMaId = r.CmoCosMaId SET r.CmoCosAccId = c.CmoCosAccId
  WHERE r.PrjMaId = p_ProjectId AND r.CmoCosAccId IS NULL AND c.CmoCosAccId IS NOT NULL;
  UPDATE cmocosacc a SET CmoCosAccQty = (SELECT IFNULL(SUM(c.CmoCosMaQ1), 0) FROM cmocosma c
                                         WHERE c.CmoCosAccId = a.CmoCosAccId AND IFNULL(c.CmoPaySt, 1) <> 3)
  WHERE a.PrjMaId = p_ProjectId AND a.CmoCosAccQtySource = 1;
  UPDATE cmocosacc a
    LEFT JOIN (SELECT CmoCosAccId, SUM(IF(CmoResMaTy = 100, CmoResTotal, 0)) lab, SUM(IF(CmoResMaTy IN (200, 210), CmoResTotal, 0)) eqp,
        SUM(IF(CmoResMaTy = 300, CmoResTotal, 0)) mat, SUM(IF(CmoResMaTy = 400, CmoResTotal, 0)) sub,
        SUM(IF(CmoResMaTy IN (100, 200, 210, 300, 400), 0, CmoResTotal)) oth, SUM(CmoResTotal) tot, SUM(CmoResManHr) hr
      FROM cmoresma WHERE PrjMaId = p_ProjectId AND IFNULL(CmoPaySt, 1) <> 3 GROUP BY CmoCosAccId) e ON e.CmoCosAccId = a.CmoCosAccId
    LEFT JOIN (SELECT CostAccount, SUM(IF(ResourceType = 100, ResourceTotal, 0)) lab, SUM(IF(ResourceType IN (200, 210), ResourceTotal, 0)) eqp,
        SUM(IF(ResourceType = 300, ResourceTotal, 0)) mat, SUM(IF(ResourceType = 400, ResourceTotal, 0)) sub,
        SUM(IF(IFNULL(ResourceType, 0) IN (100, 200, 210, 300, 400), 0, ResourceTotal)) oth, SUM(ResourceTotal) tot,
        SUM(IF(ResourceType = 100, ResourceQty, 0)) hr
      FROM resourceactual WHERE Project = p_ProjectId GROUP BY CostAccount) x ON x.CostAccount = a.CmoCosAccId
  SET a.CmoCosAccLabEstCost = IFNULL(e.lab, 0), a.CmoCosAccEqpEstCost = IFNULL(e.eqp, 0), a.CmoCosAccMatEstCost = IFNULL(e.mat, 0),
      a.CmoCosAccSubEstCost = IFNULL(e.sub, 0), a.CmoCosAccOthEstCost = IFNULL(e.oth, 0), a.CmoCosAccTotEstCost = IFNULL(e.tot, 0),
      a.CmoCosAccLabHrEst = IFNULL(e.hr, 0), a.CmoCosAccTotEstUnitCost = IFNULL(e.tot / NULLIF(a.CmoCosAccQty, 0), 0),
      a.CmoCosAccLabEstUnitCost = IFNULL(e.lab / NULLIF(a.CmoCosAccQty, 0), 0),
      a.CmoCosAccLabEstMhQty = IFNULL(e.hr / NULLIF(a.CmoCosAccQty, 0), 0), a.CmoCosAccLabEstQtyMh = IFNULL(a.CmoCosAccQty / NULLIF(e.hr, 0), 0),
      a.CmoCosAccLabActCost = IFNULL(x.lab, 0), a.CmoCosAccEqpActCost = IFNULL(x.eqp, 0), a.CmoCosAccMatActCost = IFNULL(x.mat, 0),
      a.CmoCosAccSubActCost = IFNULL(x.sub, 0), a.CmoCosAccOthActCost = IFNULL(x.oth, 0), a.CmoCosAccTotActCost = IFNULL(x.tot, 0),
      a.CmoCosAccLabHrAct = IFNULL(x.hr, 0),
      a.CmoCosAccLabActMhQty = IFNULL(x.hr / NULLIF(a.CmoCosAccQty, 0), 0), a.CmoCosAccLabActQtyMh = IFNULL(a.CmoCosAccQty / NULLIF(x.hr, 0), 0)
  WHERE a.PrjMaId = p_ProjectId;
END$$

-- CALL Prirolio_CalcProjectActualCost(@ProjectId) (frmTimeEntry): actual cost of the time and resource entries at their
-- rate (when the entry has none, 0 or NULL: labour at the employee's pay rate, or at its resource's library rate where
-- the pay log ticks Use Resource Rate (hrpaylog.ResourceRate); others at the library rate), by resource type.
CREATE OR REPLACE PROCEDURE Prirolio_CalcProjectActualCost(IN p_ProjectId INT)
BEGIN
  DECLARE v_lab, v_eqp, v_mat, v_sub, v_oth, v_hr DECIMAL(20,8) DEFAULT 0;
  UPDATE resourceactual a SET
    ResourceRate = IF(IFNULL(ResourceRate, 0) <> 0, ResourceRate, IF(ResourceType = 100,
      (SELECT IF(IFNULL(h.ResourceRate, 0) <> 0, (SELECT l.CmoResLiBr FROM cmoresli l WHERE l.CmoResLiUi = h.ResourceId), h.HrPayLogRate) FROM hrpaylog h WHERE h.AddCoCnId = a.Resource AND IFNULL(h.HrPayLogStatus, 1) = 1
       ORDER BY h.HrPayLogStart DESC, h.HrPayLogId DESC LIMIT 1),
      (SELECT l.CmoResLiBr FROM cmoresli l WHERE l.CmoResLiUi = a.Resource))),
    ResourceTotal = IFNULL(ResourceQty, 0) * IFNULL(ResourceRate, 0)
  WHERE a.Project = p_ProjectId;
  SELECT IFNULL(SUM(IF(ResourceType = 100, ResourceTotal, 0)), 0), IFNULL(SUM(IF(ResourceType IN (200, 210), ResourceTotal, 0)), 0),
         IFNULL(SUM(IF(ResourceType = 300, ResourceTotal, 0)), 0), IFNULL(SUM(IF(ResourceType = 400, ResourceTotal, 0)), 0),
         IFNULL(SUM(IF(IFNULL(ResourceType, 0) IN (100, 200, 210, 300, 400), 0, ResourceTotal)), 0),
         IFNULL(SUM(IF(ResourceType = 100, ResourceQty, 0)), 0)
    INTO v_lab, v_eqp, v_mat, v_sub, v_oth, v_hr
  FROM resourceactual WHERE Project = p_ProjectId;
  UPDATE prjma SET PrjMaActCostLab = v_lab, PrjMaActCostEqp = v_eqp, PrjMaActCostMat = v_mat, PrjMaActCostSub = v_sub, PrjMaActCostOth = v_oth,
    PrjMaActCostLabHr = v_hr, PrjMaActCost = v_lab + v_eqp + v_mat + v_sub + v_oth,
    PrjMaActMargin = IFNULL((IFNULL(PrjMaContPrice, 0) - PrjMaActCost) / NULLIF(PrjMaContPrice, 0), 0)
  WHERE PrjMaId = p_ProjectId;
END$$

-- ---------------------------------------------------------------------------------------------------------------
-- Bid results (frmPrjBidResults, xucPrjBids). A bid result (prjbidres) is one bidder's bid on a project; its item
-- prices (prjbidres_items) are matched by project and bidding company.

-- CALL Prirolio_CalcBidResult(BidResultId): item extensions (bid x qty), the bid's total, then every bid's place and
-- percent above the low bid, and the project's low / average bid and bidder count.
CREATE OR REPLACE PROCEDURE Prirolio_CalcBidResult(IN p_BidResultId INT)
BEGIN
  DECLARE v_prj, v_co INT;
  SELECT PrjMaId, PrjBidResAddCo INTO v_prj, v_co FROM prjbidres WHERE PrjBidResId = p_BidResultId;
  IF v_prj IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Bid result not found';
  END IF;
  UPDATE prjbidres_items SET PrjBidRes_Items_Extension = IFNULL(PrjBidRes_Items_Bid, 0) * IFNULL(CmoPayQt, 0)
  WHERE PrjMaId = v_prj AND PrjBidRes_Items_AddCoCn = v_co;
  UPDATE prjbidres SET
    PrjBidResBid_Ext_Total = (SELECT IFNULL(SUM(PrjBidRes_Items_Extension), 0) FROM prjbidres_items WHERE PrjMaId = v_prj AND PrjBidRes_Items_AddCoCn = v_co),
    PrjBidResBid = IF(IFNULL(PrjBidResBid, 0) = 0, PrjBidResBid_Ext_Total, PrjBidResBid),
    PrjBidResTotal = PrjBidResBid
  WHERE PrjBidResId = p_BidResultId;
  UPDATE prjbidres b JOIN (SELECT PrjBidResId, RANK() OVER (ORDER BY PrjBidResBid) rk, MIN(PrjBidResBid) OVER () low
                           FROM prjbidres WHERE PrjMaId = v_prj AND IFNULL(PrjBidResBid, 0) > 0) x ON x.PrjBidResId = b.PrjBidResId
  SET b.PrjBidResPl = x.rk, b.PrjBidResPerBack = IFNULL((b.PrjBidResBid - x.low) / NULLIF(x.low, 0), 0);
  UPDATE prjma SET
    PrjBidLow = (SELECT MIN(PrjBidResBid) FROM prjbidres WHERE PrjMaId = v_prj AND IFNULL(PrjBidResBid, 0) > 0),
    PrjBidAvg = (SELECT AVG(PrjBidResBid) FROM prjbidres WHERE PrjMaId = v_prj AND IFNULL(PrjBidResBid, 0) > 0),
    PrjBidders = (SELECT COUNT(*) FROM prjbidres WHERE PrjMaId = v_prj AND IFNULL(PrjBidResBid, 0) > 0)
  WHERE PrjMaId = v_prj;
END$$

-- CALL Prirolio_CalcBidResultMetrics(BidResultId): for the bid result's project, each pay item's average / lowest /
-- highest bid price and every bid item's ratio to them (the rule xucPrjBids.vb applies to a whole project); no bid
-- result (NULL: a project without bids), nothing to do.
CREATE OR REPLACE PROCEDURE Prirolio_CalcBidResultMetrics(IN p_BidResultId INT)
BEGIN
  DECLARE v_prj INT;
  SELECT PrjMaId INTO v_prj FROM prjbidres WHERE PrjBidResId = p_BidResultId;
  UPDATE cmopayma p JOIN (SELECT CmoPayId, AVG(PrjBidRes_Items_Bid) a, MIN(PrjBidRes_Items_Bid) mi, MAX(PrjBidRes_Items_Bid) ma
                          FROM prjbidres_items WHERE PrjMaId = v_prj GROUP BY CmoPayId) b ON b.CmoPayId = p.CmoPayId
  SET p.PayItemPriceAvg = ROUND(b.a, 8), p.PayItemPriceMin = ROUND(b.mi, 8), p.PayItemPriceMax = ROUND(b.ma, 8)
  WHERE p.PrjMaId = v_prj;
  UPDATE prjbidres_items i JOIN cmopayma p ON p.CmoPayId = i.CmoPayId
  SET i.BidResultItemPerAvg = IFNULL(i.PrjBidRes_Items_Bid / NULLIF(p.PayItemPriceAvg, 0), 0),
      i.BidResultItemPerMin = IFNULL(i.PrjBidRes_Items_Bid / NULLIF(p.PayItemPriceMin, 0), 0),
      i.BidResultItemPerMax = IFNULL(i.PrjBidRes_Items_Bid / NULLIF(p.PayItemPriceMax, 0), 0),
      i.BidResultItemPer = IFNULL(i.PrjBidRes_Items_Bid / NULLIF(p.CmoPayUp, 0), 0)
  WHERE i.PrjMaId = v_prj;
END$$

-- A new bid result gets its bidder's items (unless the bidder has them already), one for each of the project's pay items (those frmPrjBidResults lists),
-- priced at 0 until the bidder's prices are entered, pasted or synced.
CREATE OR REPLACE TRIGGER prjbidres_ai AFTER INSERT ON prjbidres FOR EACH ROW
  INSERT INTO prjbidres_items (PrjMaId, PrjBidRes_Items_AddCoCn, CmoPayId, CmoPayDe, CmoPayQt, PrjBidRes_Items_Bid, PrjBidRes_Items_Extension)
  SELECT NEW.PrjMaId, NEW.PrjBidResAddCo, CmoPayId, CmoPayDe, CmoPayQt, 0, 0 FROM cmopayma
  WHERE PrjMaId = NEW.PrjMaId AND CorMaId = 0
    AND NOT EXISTS (SELECT 1 FROM prjbidres_items WHERE PrjMaId = NEW.PrjMaId AND PrjBidRes_Items_AddCoCn = NEW.PrjBidResAddCo)
  ORDER BY CmoPayId$$

-- ---------------------------------------------------------------------------------------------------------------
-- Projects, change orders, proposals, settings, users.

-- SP Prirolio_MyProjects(@pUserId): the projects of a user (contact id) for the Home page tiles, grouped by status.
CREATE OR REPLACE PROCEDURE Prirolio_MyProjects(IN pUserId INT)
BEGIN
  SELECT p.PrjMaId, p.PrjMaDe, o.AddCoNm AS ContractedTo, o.AddCoNm AS Owner, IFNULL(s.PrjStPhDe, '') AS Status,
         IFNULL(s.PrjStPhSequence, 0) AS Sequence, p.PrjStPhId, p.PrjMaBidDate, p.PrjMaContPrice
  FROM prjma p LEFT JOIN addcoma o ON o.AddCoNu = p.PrjMaOwn LEFT JOIN prjstph s ON s.PrjStPhId = p.PrjStPhId
  WHERE IFNULL(p.PrjTyId, 1) <> 0
    AND (p.PrjMaEstId = pUserId OR p.PrjMaPrjManId = pUserId OR p.PrjMaEstAssId = pUserId OR p.AlvariaCrBy = pUserId
         OR p.PrjMaId IN (SELECT PrjMaId FROM prjcn WHERE AddCoCnId = pUserId)
         OR p.PrjMaId IN (SELECT ProjectId FROM project_team WHERE ContactId = pUserId))
  ORDER BY Sequence, Status, p.PrjMaId;
END$$

-- SP PriroLioGetWeeks(WeekOfStart, WeekOfEnd): one row per week (column WeekOf) from the first date to the last.
CREATE OR REPLACE PROCEDURE PriroLioGetWeeks(IN WeekOfStart DATE, IN WeekOfEnd DATE)
BEGIN
  WITH RECURSIVE w AS (SELECT WeekOfStart AS WeekOf UNION ALL SELECT WeekOf + INTERVAL 7 DAY FROM w WHERE WeekOf + INTERVAL 7 DAY <= WeekOfEnd)
  SELECT WeekOf FROM w;
END$$

-- CALL Prirolio_DeleteChangeOrderChildItems(@woId): a change order's pay items, tasks, resources, take-offs, quotes,
-- soft-cost and proposal rows; the project totals follow. Never the estimate itself (id 0).
CREATE OR REPLACE PROCEDURE Prirolio_DeleteChangeOrderChildItems(IN p_ChangeOrderId INT)
BEGIN
  DECLARE v_prj INT;
  IF IFNULL(p_ChangeOrderId, 0) <> 0 THEN
    SELECT PrjMaId INTO v_prj FROM corma WHERE CorMaId = p_ChangeOrderId;
    DELETE i FROM projectsoftcostitems i JOIN cmocosma c ON c.CmoCosMaId = i.PayItemId WHERE i.ProjectSoftCostItemType = 2 AND c.CorMaId = p_ChangeOrderId;
    DELETE i FROM projectsoftcostitems i JOIN cmopayma p ON p.CmoPayId = i.PayItemId WHERE i.ProjectSoftCostItemType = 1 AND p.CorMaId = p_ChangeOrderId;
    DELETE FROM proposal_items WHERE EstimateId = p_ChangeOrderId;
    DELETE FROM cmotakit WHERE CorMaId = p_ChangeOrderId;
    DELETE FROM qtema_res WHERE CorMaId = p_ChangeOrderId;
    DELETE FROM qtema_pay WHERE CorMaId = p_ChangeOrderId;
    DELETE FROM cmoresma WHERE CorMaId = p_ChangeOrderId;
    DELETE FROM cmocosma WHERE CorMaId = p_ChangeOrderId;
    DELETE FROM cmopayma WHERE CorMaId = p_ChangeOrderId;
    IF v_prj IS NOT NULL THEN
      CALL Prirolio_CalcProjectTotals(v_prj);
    END IF;
  END IF;
END$$

-- CALL Prirolio_ImportProjectTasks(@p_source, @p_target, @curUser): the source project's tasks (issma) into the target
-- project, open, without links to the source project's items.
CREATE OR REPLACE PROCEDURE Prirolio_ImportProjectTasks(IN p_Source INT, IN p_Target INT, IN p_UserId INT)
BEGIN
  DROP TEMPORARY TABLE IF EXISTS tmp_copy_iss;
  CREATE TEMPORARY TABLE tmp_copy_iss AS SELECT * FROM issma WHERE PrjMaId = p_Source AND IFNULL(CorMaId, 0) = 0;
  UPDATE tmp_copy_iss SET IssMaId = 0, PrjMaId = p_Target, CorMaId = 0, CmoPayMaId = NULL, CmoCosMaId = NULL, CmoResMaId = NULL, PrjPhId = NULL,
    IssMaStId = IF(IssMaStId = 1, 701, IssMaStId), IssMaDaCom = NULL,
    AlvariaCrBy = p_UserId, AlvariaCrByDa = NOW(), AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW();
  INSERT INTO issma SELECT * FROM tmp_copy_iss;
  DROP TEMPORARY TABLE tmp_copy_iss;
END$$

-- CALL Prirolio_SyncProposalItems(ProjectId, UserId) (frmProposals): every proposal of the project lists its estimate's
-- or change order's active pay items (all of them when AllPayItems = 1), at first at the pay item's quantity and unit
-- price and then at the quantity and price the user gives the proposal item; rows of deleted items go; each
-- item's total, allocated unit cost, markup and margin (a fraction) and the proposal's totals follow.
CREATE OR REPLACE PROCEDURE Prirolio_SyncProposalItems(IN p_ProjectId INT, IN p_UserId INT)
BEGIN
  DELETE i FROM proposal_items i LEFT JOIN cmopayma p ON p.CmoPayId = i.PayItemId
  WHERE i.ProjectId = p_ProjectId AND (p.CmoPayId IS NULL OR IFNULL(p.CmoPaySt, 1) = 3);
  INSERT INTO proposal_items (ProposalId, ProjectId, EstimateId, PayItemId, ItemQty, ItemPrice)
  SELECT r.PrjProCnId, p_ProjectId, NULLIF(IFNULL(r.CorMaId, 0), 0), p.CmoPayId, p.CmoPayQt, p.CmoPayUp
  FROM prjprocn r JOIN cmopayma p ON p.PrjMaId = r.PrjMaId AND IFNULL(p.CorMaId, 0) = IFNULL(r.CorMaId, 0)
  WHERE r.PrjMaId = p_ProjectId AND r.AllPayItems = 1 AND p.CmoPaySt = 1 AND IFNULL(p.CmoPayType, 1) <> 3
    AND NOT EXISTS (SELECT 1 FROM proposal_items x WHERE x.ProposalId = r.PrjProCnId AND x.PayItemId = p.CmoPayId);
  UPDATE proposal_items i JOIN cmopayma p ON p.CmoPayId = i.PayItemId
  SET i.ItemQty = IFNULL(i.ItemQty, p.CmoPayQt), i.ItemPrice = IFNULL(i.ItemPrice, p.CmoPayUp), i.ItemCostUnit = IFNULL(p.AllocatedUnitCost, p.CmoPayCostUp)
  WHERE i.ProjectId = p_ProjectId;
  UPDATE proposal_items SET ItemTotal = ROUND(IFNULL(ItemQty, 0) * IFNULL(ItemPrice, 0), 8), MarkupUnit = IFNULL(ItemPrice, 0) - IFNULL(ItemCostUnit, 0),
    ItemMargin = IFNULL((IFNULL(ItemPrice, 0) - IFNULL(ItemCostUnit, 0)) / NULLIF(ItemPrice, 0), 0)
  WHERE ProjectId = p_ProjectId;
  UPDATE prjprocn r SET
    TotalPrice = (SELECT IFNULL(SUM(i.ItemTotal), 0) FROM proposal_items i WHERE i.ProposalId = r.PrjProCnId),
    TotalCost = (SELECT IFNULL(SUM(p.CmoPayCostUp * IFNULL(i.ItemQty, 0)), 0) FROM proposal_items i JOIN cmopayma p ON p.CmoPayId = i.PayItemId
                 WHERE i.ProposalId = r.PrjProCnId),
    Margin = IFNULL((TotalPrice - TotalCost) / NULLIF(TotalPrice, 0), 0),
    AlvariaMoBy = p_UserId, AlvariaMoByDa = NOW()
  WHERE r.PrjMaId = p_ProjectId;
END$$

-- CALL Prirolio_SyncProjectSettings(ProjectId): the project gets a value row, with the default value, for every
-- project setting it lacks. The value row keeps the setting's ID, which frmEditProject joins on and updates by.
CREATE OR REPLACE PROCEDURE Prirolio_SyncProjectSettings(IN p_ProjectId INT)
BEGIN
  INSERT INTO settings_project_values (ProjectId, SettingId, SettingModule, SettingNote, SettingValue)
  SELECT p_ProjectId, s.ID, s.SettingModule, s.SettingNote, s.SettingValue
  FROM settings_project s
  WHERE s.ID IS NOT NULL AND NOT EXISTS (SELECT 1 FROM settings_project_values v WHERE v.ProjectId = p_ProjectId AND v.SettingId = CAST(s.ID AS CHAR));
END$$

-- CALL Prirolio_SyncInstanceSettings(@p_result) (every login, admin connection): the instance settings the start reads
-- are added, with working defaults, where missing; p_result = rows added.
CREATE OR REPLACE PROCEDURE Prirolio_SyncInstanceSettings(OUT p_result INT)
BEGIN
  INSERT IGNORE INTO settings_instance (SettingId, SettingValue, SettingModule, SettingDataType) VALUES
    ('Company Abbreviation', '', 'Company', 'Text'), ('Logging Days', '30', 'Company', 'Integer'),
    ('Default Markup', '0', 'Cost Model', 'Decimal'), ('Time Tracking', '0', 'Module', 'Boolean'),
    ('Project Mask', '', 'Projects', 'Text'), ('Project Folders', '0', 'Projects', 'Boolean'),
    ('Proposal Expiration Days', '30', 'Proposals', 'Integer'),
    ('Proposal Folder', '', 'Folders', 'Text'), ('Dig Notification Folder', '', 'Folders', 'Text'), ('Cost Model Folder', '', 'Folders', 'Text'),
    ('RFI Folder', '', 'Folders', 'Text'), ('RFQ Folder', '', 'Folders', 'Text'), ('Project Setup Folder', '', 'Folders', 'Text'),
    ('Submittal Folder', '', 'Folders', 'Text'), ('Task Folder', '', 'Folders', 'Text'), ('Change Order Folder', '', 'Folders', 'Text'),
    ('Billing Folder', '', 'Folders', 'Text'), ('Budget Folder', '', 'Folders', 'Text');
  SET p_result = ROW_COUNT();
  INSERT IGNORE INTO settings_instance (SettingId, SettingValue, SettingModule, SettingDataType)
  SELECT 'Defaualt Cost DB', CAST(MIN(PrjMaId) AS CHAR), 'Cost Model', 'Integer' FROM prjma WHERE PrjTyId = 0 HAVING MIN(PrjMaId) IS NOT NULL;
  SET p_result = p_result + GREATEST(ROW_COUNT(), 0);
END$$

-- SP Prirolio_AddNewUser(@p_ContactId, @p_TemplateUserId) (admin connection, frmAddressBook.3): a user profile for a
-- contact, copied from the template user's (given by contact id or login): usersettings and settings_user. The login
-- is the contact's e-mail (else 'user<contact id>'); it may open this instance, its company being the contact's
-- (system database: User, active, without a password until an admin sets one in Edit User, and userinstance).
CREATE OR REPLACE PROCEDURE Prirolio_AddNewUser(IN p_ContactId INT, IN p_TemplateUserId VARCHAR(255))
BEGIN
  DECLARE v_login, v_template VARCHAR(100);
  IF NOT EXISTS (SELECT 1 FROM addcocn WHERE AddCoCnId = p_ContactId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Contact not found';
  END IF;
  IF EXISTS (SELECT 1 FROM usersettings WHERE ContactId = p_ContactId) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'The contact is already a user';
  END IF;
  SELECT IFNULL(NULLIF(TRIM(AddCnEm), ''), CONCAT('user', p_ContactId)) INTO v_login FROM addcocn WHERE AddCoCnId = p_ContactId;
  IF EXISTS (SELECT 1 FROM usersettings WHERE UserId = v_login) THEN
    SET v_login = CONCAT('user', p_ContactId);
  END IF;
  SELECT UserId INTO v_template FROM usersettings
  WHERE UserId = p_TemplateUserId OR CAST(ContactId AS CHAR) = p_TemplateUserId ORDER BY UserId = p_TemplateUserId DESC LIMIT 1;
  IF v_template IS NULL THEN
    INSERT INTO usersettings (UserId, ContactId, AlvariaUserName, ProposalUnitPrice, ProposalHideTotals, EmailApplication, CostModelTemplate)
    SELECT v_login, p_ContactId, v_login, 0, 0, 1,
           (SELECT CAST(NULLIF(SettingValue, '') AS INT) FROM settings_instance WHERE SettingId = 'Defaualt Cost DB' LIMIT 1);
  ELSE
    DROP TEMPORARY TABLE IF EXISTS tmp_copy_user;
    CREATE TEMPORARY TABLE tmp_copy_user AS SELECT * FROM usersettings WHERE UserId = v_template;
    UPDATE tmp_copy_user SET UserId = v_login, ContactId = p_ContactId, AlvariaUserName = v_login, AlvariaUserPw = NULL,
      ResourceId = NULL, DashboardId = NULL, UserDefInstance = DATABASE();
    INSERT INTO usersettings SELECT * FROM tmp_copy_user;
    DROP TEMPORARY TABLE tmp_copy_user;
    INSERT INTO settings_user (UserId, SettingId, SettingValue, SettingType, SettingModule, SettingDataType, SettingNote)
    SELECT v_login, SettingId, SettingValue, SettingType, SettingModule, SettingDataType, SettingNote FROM settings_user WHERE UserId = v_template;
  END IF;
  UPDATE addcocn SET AlvariaUser = 1 WHERE AddCoCnId = p_ContactId;
  INSERT IGNORE INTO prirolio_system.`User` (UserId, UserDefInstance, UserStatus) VALUES (v_login, DATABASE(), 100);
  INSERT IGNORE INTO prirolio_system.userinstance (UserId, InstanceId, CompanyId)
  SELECT v_login, DATABASE(), IFNULL(AddCoNu, 0) FROM addcocn WHERE AddCoCnId = p_ContactId;
END$$

DELIMITER ;
