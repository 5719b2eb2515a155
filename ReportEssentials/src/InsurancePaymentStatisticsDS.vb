Partial Class InsurancePaymentStatisticsDS

    Partial Class InsurancePaymentStatisticsDataTable

    End Class

End Class
