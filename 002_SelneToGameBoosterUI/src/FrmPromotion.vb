' Code half of the promotion alert, whose designer half declares the image and skip checkbox.
Public NotInheritable Class FrmPromotion

End Class
