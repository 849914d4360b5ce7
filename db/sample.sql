-- Sample data: the transfer that ShowTO4IxneLin.aspx prints (store 1 to store 1, TO 203 of 19 February 2018), and a
-- second store, with no brand name and a blank address line, with a transfer of its own.
INSERT INTO Stores (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityName, Pincode) VALUES
    (1, 'Anna Nagar Store', 'Fennoren Fresh', '12 Second Avenue', 'Anna Nagar', 'Near Tower Park', 'Chennai', '600040'),
    (2, 'Koramangala Store', NULL, '45 Eighty Feet Road', '', '4th Block', 'Bengaluru', '560034');

INSERT INTO TransferOuts (TransferOutId, FromStore, ToStore, ToSeries, ToNumber, ToDate) VALUES
    (1, 1, 1, 'TO', 203, '2018-02-19'),
    (2, 2, 2, 'TO', 17, '2018-03-05');

INSERT INTO TransferOutLines VALUES
    (1, 1, 'Basmati Rice 5 kg', '1006', 450.00, 10, 'BAG', 4000.00, 4200.00),
    (1, 2, 'Sunflower Oil 1 L', '1512', 160.00, 24, 'BTL', 3360.00, 3528.00),
    (1, 3, 'Toor Dal Loose', '0713', 140.00, 15.5, 'KG', 1900.00, 1995.00),
    (2, 1, 'Green Tea 100 g', '0902', 120.00, 5, 'BOX', 500.00, 525.00);
