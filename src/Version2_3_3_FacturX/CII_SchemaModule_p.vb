Namespace Version2_3_3_FacturX

End Namespace
