''' <summary>
''' Holds every encoded text and its plain form as pairs of shared fields. All pairs are decoded the
''' first time any member of the class is touched, so that first access runs 701 decryptions before
''' it returns. Equal EncodedN values always decode to equal TextN values, because the password,
''' salt, key and IV are the same on every call. An entry that fails to decode becomes an empty
''' string rather than raising an error. A broken entry therefore shows up later as an empty
''' message, path or setting, not as a failure when the class starts up.
''' </summary>
Public Class CipherStrings
#Region "Declarations"
    ''' <summary>
    ''' Shared fields are initialized once, in the order they are written here. Each EncodedN must
    ''' stay above its TextN. If a TextN came first, Decrypt would receive Nothing, FromBase64String
    ''' would throw, and that TextN would be empty with no other sign.
    ''' </summary>
    Public Shared Encoded1 As String = "b++avcUcp0Ik/lWH06uhB2zx76fkzSKY432+NRsdistaOI3ncTUUECa3crp2J6q+fB9I7PfF1o/sm+hGZUP3qQ=="
    ''' <summary>
    ''' The decode runs only once, during start-up. Assigning a new value to an EncodedN later
    ''' leaves its TextN unchanged.
    ''' </summary>
    Public Shared Text1 As String = Decrypt(Encoded1)
    ''' <summary>
    ''' Encoded2 has 76 Base64 characters ending in one '=', so it decodes to 19 × 3 − 1 = 56 bytes,
    ''' which is seven 8-byte Triple DES blocks. PKCS7 removes 1 to 8 bytes from the end, which
    ''' leaves 48 to 55 plain bytes. Read as UTF-16, those give Text2 a length of 24 to 27
    ''' characters.
    ''' </summary>
    Public Shared Encoded2 As String = "b++avcUcp0Ik/lWH06uhBy/09Au6xz3NA1AfmCrLY+WaKl6Ulvl/7KIC2DAbfLlkA3no43wpB68="
    ''' <summary>
    ''' Each initializer reaches its own Try inside DecryptBase64. If Encoded2 were edited into
    ''' invalid Base64, only Text2 would become empty, and Text1 and Text3 would still decode
    ''' normally.
    ''' </summary>
    Public Shared Text2 As String = Decrypt(Encoded2)
    ''' <summary>
    ''' Encoded3 has 32 Base64 characters and no '=', so it decodes to 8 × 3 = 24 bytes, which is
    ''' three blocks. That leaves 16 to 23 plain bytes, or 8 to 11 characters. The same text is also
    ''' stored in Encoded4, Encoded5, Encoded6, Encoded320 and Encoded321.
    ''' </summary>
    Public Shared Encoded3 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    Public Shared Text3 As String = Decrypt(Encoded3)
    ''' <summary>
    ''' Encoded4 is equal to Encoded3, but its initializer still calls Decrypt. A repeated entry
    ''' therefore costs a full key derivation and decryption, just as a distinct entry does.
    ''' </summary>
    Public Shared Encoded4 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    ''' <summary>
    ''' Text4 is a field of its own. It starts equal to Text3, but assigning a new value to either
    ''' field later does not change the other.
    ''' </summary>
    Public Shared Text4 As String = Decrypt(Encoded4)
    Public Shared Encoded5 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    Public Shared Text5 As String = Decrypt(Encoded5)
    Public Shared Encoded6 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    Public Shared Text6 As String = Decrypt(Encoded6)
    ''' <summary>
    ''' Encoded7 is 56 characters ending in "==", which gives 14 × 3 − 2 = 40 bytes, or five blocks,
    ''' so Text7 holds 16 to 19 characters. Encoded73 repeats this text exactly.
    ''' </summary>
    Public Shared Encoded7 As String = "maTuHIVHVFl5e90dRxUcRkXrwVxlOVZN++pkO5UKh9jfDO0RRMTpZw=="
    Public Shared Text7 As String = Decrypt(Encoded7)
    ''' <summary>
    ''' Encoded8 gives 32 bytes, four blocks, and Encoded323 repeats it. Encoded324 shares its first
    ''' 32 Base64 characters, which are the first 24 bytes, three whole blocks. In CBC decryption a
    ''' plain block depends only on its own cipher block and the one before it, and the key and IV
    ''' are the same here. So Text8 and Text324 begin with the same 12 characters.
    ''' </summary>
    Public Shared Encoded8 As String = "Mt5BvuduB5gIqgRaHMNKCuYOQuxT5xV3UzTGx26FfnY="
    Public Shared Text8 As String = Decrypt(Encoded8)
    ''' <summary>
    ''' Encoded9 is 24 characters ending in "==", which is 16 bytes, two blocks, leaving 8 to 15
    ''' plain bytes, or 4 to 7 characters. The same text is used again at Encoded12, 69, 260, 333,
    ''' 336, 339, 342, 345, 348, 351, 354, 357, 360, 363, 366, 382 and 688.
    ''' </summary>
    Public Shared Encoded9 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text9 As String = Decrypt(Encoded9)
    Public Shared Encoded10 As String = "yW3YFmRo9J88DnvZMgMjO7zgg6aJ3uFE"
    Public Shared Text10 As String = Decrypt(Encoded10)
    ''' <summary>
    ''' Encoded11 is 140 characters ending in one '=', so it decodes to 35 × 3 − 1 = 104 bytes,
    ''' which is 13 blocks. That leaves 96 to 103 plain bytes, so Text11 has 48 to 51 characters.
    ''' </summary>
    Public Shared Encoded11 As String = "+M+bCVCR3yBLyMhdoga8fbUgYN77LtZk/TdOyPTDJFCEM0dRhjbdVqA20MAB7YLC4VQhH6Rs4FRXOIjtocgIoR4Tym4iQ7IbfAoS7FBWxdNisK8uyNw1419QcEeS/7E0+f2qtTGLdf0="
    Public Shared Text11 As String = Decrypt(Encoded11)
    Public Shared Encoded12 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text12 As String = Decrypt(Encoded12)
    ''' <summary>
    ''' Encoded689 repeats Encoded13 exactly. Encoded70 and Encoded685 form a separate equal pair
    ''' that shares only the first 32 characters with this entry.
    ''' </summary>
    Public Shared Encoded13 As String = "+GVtChhcvEcLNSPXnaPGHRbxMm4zr/1gBhY0THMeQDw="
    Public Shared Text13 As String = Decrypt(Encoded13)
    Public Shared Encoded14 As String = "bYKmb4CisMDvclYL3HZI5T3Qws1fbtKH4x4uAlxekyIB7dzQL3kY1A9M4SMrv0QA44qaDIe1bnpxU+sB6ncVInUonWgV1XRyWTtng8rmcawGYWIA4QVp8NcvkU3DRfYkglZ+u2Ye5Nm9JU+syOtdM6ZgfTT8zWRuqWuYa2sbS3phu+eJ0aZjgLgXJfndhtBehK1zCLl1A3bt+aQt3Y+HjA=="
    Public Shared Text14 As String = Decrypt(Encoded14)
    Public Shared Encoded15 As String = "FzfqmeZJ7uUIw+9PUvvLZspRZNKzqcwzq9dFnUIET58="
    Public Shared Text15 As String = Decrypt(Encoded15)
    Public Shared Encoded16 As String = "zzbgEOmVk1DrkFBt+oUmw5PZqahtOvXm"
    Public Shared Text16 As String = Decrypt(Encoded16)
    ''' <summary>
    ''' Encoded17 is 64 characters with no padding, which gives 48 bytes, or six blocks, and a text
    ''' of 20 to 23 characters. The same text appears four times, at Encoded17, 18, 21 and 22.
    ''' </summary>
    Public Shared Encoded17 As String = "98rWZ8XyWQI+MSrFlH3Z/s3mTa1XplH1xNsuNqCloKl2RWU0rexJbgO1mliNelqK"
    Public Shared Text17 As String = Decrypt(Encoded17)
    Public Shared Encoded18 As String = "98rWZ8XyWQI+MSrFlH3Z/s3mTa1XplH1xNsuNqCloKl2RWU0rexJbgO1mliNelqK"
    Public Shared Text18 As String = Decrypt(Encoded18)
    Public Shared Encoded19 As String = "/QLrN9uV41CV5O4xhmM3EQ=="
    Public Shared Text19 As String = Decrypt(Encoded19)
    Public Shared Encoded20 As String = "zzbgEOmVk1B5F3ewWY8gPlItBBF/CuGP"
    Public Shared Text20 As String = Decrypt(Encoded20)
    Public Shared Encoded21 As String = "98rWZ8XyWQI+MSrFlH3Z/s3mTa1XplH1xNsuNqCloKl2RWU0rexJbgO1mliNelqK"
    Public Shared Text21 As String = Decrypt(Encoded21)
    Public Shared Encoded22 As String = "98rWZ8XyWQI+MSrFlH3Z/s3mTa1XplH1xNsuNqCloKl2RWU0rexJbgO1mliNelqK"
    Public Shared Text22 As String = Decrypt(Encoded22)
    ''' <summary>
    ''' Encoded34 repeats this text, so Text23 and Text34 hold equal strings.
    ''' </summary>
    Public Shared Encoded23 As String = "maTuHIVHVFkQXgfAijcOmHcZeAsHMb6iJReS4BI3hrE="
    Public Shared Text23 As String = Decrypt(Encoded23)
    Public Shared Encoded24 As String = "wQOGR2Uordx76s1J53CUI5mrzfvg/AhwoSL92KWun0k="
    Public Shared Text24 As String = Decrypt(Encoded24)
    Public Shared Encoded25 As String = "3i6RTNw795BjOoAP0cpgaBepI5R5LRfG"
    Public Shared Text25 As String = Decrypt(Encoded25)
    Public Shared Encoded26 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2xqmjLKxN4Vc="
    Public Shared Text26 As String = Decrypt(Encoded26)
    Public Shared Encoded27 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJHHSWdJFK6dQ"
    Public Shared Text27 As String = Decrypt(Encoded27)
    ''' <summary>
    ''' Encoded28 is 56 characters ending in "==", which gives 40 bytes. The identical text is
    ''' stored again in Encoded87 and Encoded102.
    ''' </summary>
    Public Shared Encoded28 As String = "qnasG7dP95ohXV4ms6fiGBAt0rQ7h8ZnF46BvqUqrMKBxvomoPLrlw=="
    Public Shared Text28 As String = Decrypt(Encoded28)
    Public Shared Encoded29 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJAbSjWl38KU69AvFm9gq0SIHM0v7//aGdNj+ilnUpF6Z"
    Public Shared Text29 As String = Decrypt(Encoded29)
    ''' <summary>
    ''' Encoded129 repeats this entry exactly, even though many KFt/-prefixed entries in between
    ''' differ from it.
    ''' </summary>
    Public Shared Encoded30 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0PLXkOtoBwh3Q=="
    Public Shared Text30 As String = Decrypt(Encoded30)
    ''' <summary>
    ''' Encoded147 holds the same text as Encoded31.
    ''' </summary>
    Public Shared Encoded31 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByssrf6q8XXgQ=="
    Public Shared Text31 As String = Decrypt(Encoded31)
    Public Shared Encoded32 As String = "ioqoVzyZfEFaHUqfQdTWLukCSkE5axDBmtD87SRiFNnMAf5F3BqbjQIkhOGlIfIW0IwjdDhnpW5VyA4uqOqBYw=="
    Public Shared Text32 As String = Decrypt(Encoded32)
    Public Shared Encoded33 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJGMGFc5pkfhJ"
    Public Shared Text33 As String = Decrypt(Encoded33)
    Public Shared Encoded34 As String = "maTuHIVHVFkQXgfAijcOmHcZeAsHMb6iJReS4BI3hrE="
    Public Shared Text34 As String = Decrypt(Encoded34)
    Public Shared Encoded35 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJKZJ0Z9RFKcpVuWahH9boJeA665tCc/NWw=="
    Public Shared Text35 As String = Decrypt(Encoded35)
    Public Shared Encoded36 As String = "ueXaQtfl88c2FcwTWgxW7gIkF6ap9v9PJgblCIaK8cg="
    Public Shared Text36 As String = Decrypt(Encoded36)
    Public Shared Encoded37 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJKZJ0Z9RFKcpVuWahH9boJcA4hX34b0mZSfC4s6p8aPG5QOeil9YmsMrRaS4Ka3rEw=="
    Public Shared Text37 As String = Decrypt(Encoded37)
    ''' <summary>
    ''' Encoded137 holds the same text as Encoded38.
    ''' </summary>
    Public Shared Encoded38 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0Pu36/9upwXBg=="
    Public Shared Text38 As String = Decrypt(Encoded38)
    Public Shared Encoded39 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJKZJ0Z9RFKcpVMwMNgh5s8pTm8pqKuN43w=="
    Public Shared Text39 As String = Decrypt(Encoded39)
    Public Shared Encoded40 As String = "GER6SS9/FAUctnE/nn4eC7DPap00mr6Wi4Onbpp3Lzo="
    Public Shared Text40 As String = Decrypt(Encoded40)
    Public Shared Encoded41 As String = "EF0m0Do/56VIhaKpBcW/jfE6Ixki4c9z7Scln/yneKs3u8XzmXV98exzp74ia0JEQLwPDiebj1tWQ++zZhE5INyLX6PNJLcowd9aTYYzyeaRH7EzA3lwFNP1pmMcwn+vMMe5qjlV3nlySHR8yF70n5ZjUeiJ3vYK/c9WfFvQ7ZE="
    Public Shared Text41 As String = Decrypt(Encoded41)
    Public Shared Encoded42 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJKZJ0Z9RFKcpy10sRVT1kUGnKtYqwS+K3w=="
    Public Shared Text42 As String = Decrypt(Encoded42)
    Public Shared Encoded43 As String = "GER6SS9/FAUctnE/nn4eC0ICPk6xEjKW1r7QY3gTTuvTVgmn11/GSA=="
    Public Shared Text43 As String = Decrypt(Encoded43)
    Public Shared Encoded44 As String = "EF0m0Do/56VIhaKpBcW/jfE6Ixki4c9z7Scln/yneKs3u8XzmXV98exzp74ia0JEQLwPDiebj1tWQ++zZhE5INyLX6PNJLcowd9aTYYzyeYbJPMj9DlUi+hc7cZ8SpszeVDyjbGrd0P9KGyrPnn2yiWD1WXQkFNCdfMt40uOooPRNiVl+wDpLmHZvoA8ivR/ohFKSKs1qF7tCysSeRf9c+l3SadNcQ0jqcD2eFJ+0xc="
    Public Shared Text44 As String = Decrypt(Encoded44)
    ''' <summary>
    ''' Encoded149 holds the same text as Encoded45.
    ''' </summary>
    Public Shared Encoded45 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByaOp+Ut0/4cA=="
    Public Shared Text45 As String = Decrypt(Encoded45)
    Public Shared Encoded46 As String = "GER6SS9/FAUctnE/nn4eC3eQduVt9SzCHH72oH3wb13sAbGrOp1njg=="
    Public Shared Text46 As String = Decrypt(Encoded46)
    Public Shared Encoded47 As String = "cv7LGfHsNpwYMEww4G1x94+FDF8pl2S2olb+zJtwdFaabwhBRv8OJKZJ0Z9RFKcpaoflnVaXPCE1KehaaxObsw=="
    Public Shared Text47 As String = Decrypt(Encoded47)
    Public Shared Encoded48 As String = "GER6SS9/FAUctnE/nn4eC8a+fqTsBzqssa1uKRqafHsCNLpmu8/e3S3bQ+ujp+g+"
    Public Shared Text48 As String = Decrypt(Encoded48)
    Public Shared Encoded49 As String = "EF0m0Do/56VIhaKpBcW/jfE6Ixki4c9z7Scln/yneKs3u8XzmXV98exzp74ia0JEQLwPDiebj1tWQ++zZhE5INyLX6PNJLcowd9aTYYzyeauR/SnRvw5K1E6nZ1XCmqfKyzFgFOPtZbVL1MfokKEboOJG+gTWtwUmn37l9DaGFjKXJMtXBi7Ehs4GOWeOVwX"
    Public Shared Text49 As String = Decrypt(Encoded49)
    ''' <summary>
    ''' Encoded104 repeats Encoded50 exactly.
    ''' </summary>
    Public Shared Encoded50 As String = "/mrtxRnfPG9yKQ+GsnSgK9KcmgI6xkilb41MEy3nTkrnTw6k8Ul8qsC79NNE/1q3"
    Public Shared Text50 As String = Decrypt(Encoded50)
    Public Shared Encoded51 As String = "bSvGpLeTyHoiYUAIyQyHs2XhL62oUjvBuQJ5UysBGYlTucxEmKq33mUulEyymXiP"
    Public Shared Text51 As String = Decrypt(Encoded51)
    Public Shared Encoded52 As String = "bSvGpLeTyHoiYUAIyQyHs8dKCM+7Yg9h11+CIu9Rkwe5iYUgXAdpqm/b4eKCzssE"
    Public Shared Text52 As String = Decrypt(Encoded52)
    Public Shared Encoded53 As String = "bSvGpLeTyHoiYUAIyQyHs4pVu5+pBzdU0tMCCZtj+DTWkwgxXwa76u+sfAsCSHa1H0DVyDOxqJA="
    Public Shared Text53 As String = Decrypt(Encoded53)
    Public Shared Encoded54 As String = "bSvGpLeTyHoiYUAIyQyHs4pVu5+pBzdUyTsqRDhzcOuKcNS626m/k2HAjj7Ij3/1"
    Public Shared Text54 As String = Decrypt(Encoded54)
    Public Shared Encoded55 As String = "bSvGpLeTyHoiYUAIyQyHs6kAl8iJUiy3pIcniFLnpXoSbRtz492nE5ZD8RwQ0dLR"
    Public Shared Text55 As String = Decrypt(Encoded55)
    Public Shared Encoded56 As String = "bSvGpLeTyHoiYUAIyQyHs807tIpBV9lnYfRMe2767e8YAT8oHeZQv1MrE5Xg/LUzO0kgpYR64sU="
    Public Shared Text56 As String = Decrypt(Encoded56)
    Public Shared Encoded57 As String = "bSvGpLeTyHoiYUAIyQyHs7weAYOsAKscpmety+40JjSSK4SzAoDI/kWxppvhvn5y"
    Public Shared Text57 As String = Decrypt(Encoded57)
    Public Shared Encoded58 As String = "bSvGpLeTyHoiYUAIyQyHsyd9wFnAYTNJnEho++j2TccykhFBs87BRw=="
    Public Shared Text58 As String = Decrypt(Encoded58)
    Public Shared Encoded59 As String = "bSvGpLeTyHoiYUAIyQyHs8xNIHDrKAsbcbHZP1iI6+pbx81xlIuGsA=="
    Public Shared Text59 As String = Decrypt(Encoded59)
    Public Shared Encoded60 As String = "bSvGpLeTyHoiYUAIyQyHs2qNTw/MDgqBUz1EPW6/a7QrjmfmXPfpnw=="
    Public Shared Text60 As String = Decrypt(Encoded60)
    Public Shared Encoded61 As String = "+fQ75FDZv867+kwm4dIMJXHIURMfpRoL"
    Public Shared Text61 As String = Decrypt(Encoded61)
    ''' <summary>
    ''' Encoded172 holds this same long text, so the identical bytes are derived, decrypted and
    ''' decoded twice at start-up.
    ''' </summary>
    Public Shared Encoded62 As String = "32JP3jpaU4PX+OOJ4V2pE2iuyQG58o02dPVshymfv0NZHmKOBL7NWDnOKBGGWo88EtYLCfiP/A+dJYJB//y0nd2I3bmyabL6lL1AErmmo7nnKVCKx18smD3zD8/lznPaBByFYjyn0CpFapcl/YkazaFmZZ4BeErbCrou1elgBQlgWhrE+4BVjm9EiyeXtQ97u/tbL5JV09uCzFa7+vL3faoqq++G0isv"
    Public Shared Text62 As String = Decrypt(Encoded62)
    ''' <summary>
    ''' Encoded174 repeats Encoded63. Encoded173, between them, differs.
    ''' </summary>
    Public Shared Encoded63 As String = "6OqEiKku0MBmFzs0f8Tae6IDSAKu3lnWafmWZjalwgxOAA//sMdNGg=="
    Public Shared Text63 As String = Decrypt(Encoded63)
    ''' <summary>
    ''' Encoded259 holds the same text as Encoded64.
    ''' </summary>
    Public Shared Encoded64 As String = "bpbXrWY51YM092vg6ZBL7zGIH+saOSFV"
    Public Shared Text64 As String = Decrypt(Encoded64)
    Public Shared Encoded65 As String = "rHMVJou1DAHSxE/iIu0wGBjfp/OFQVMmVC7Pb2UWv5A="
    Public Shared Text65 As String = Decrypt(Encoded65)
    ''' <summary>
    ''' Encoded117 holds the same text as Encoded66.
    ''' </summary>
    Public Shared Encoded66 As String = "gZjWR9xuxfJEdPWoD/tCwA=="
    Public Shared Text66 As String = Decrypt(Encoded66)
    Public Shared Encoded67 As String = "T9Wy97GSGDZADvD48oH8Fm7K3HQ5N12wOlbh5OFLTFwxKwPKNg92Szd4Hs3GqSOL"
    Public Shared Text67 As String = Decrypt(Encoded67)
    Public Shared Encoded68 As String = "h5TZBdilLDZhaYgUuPdxkHg5TYmCbdACxpTSbOCeQjcJogrB0SoSfvL5AsHNVDdAKFwAdG2h2hl62O/HnT3Nkg=="
    Public Shared Text68 As String = Decrypt(Encoded68)
    Public Shared Encoded69 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text69 As String = Decrypt(Encoded69)
    Public Shared Encoded70 As String = "+GVtChhcvEcLNSPXnaPGHRbxMm4zr/1gYxd4ZI1HNFM="
    Public Shared Text70 As String = Decrypt(Encoded70)
    Public Shared Encoded71 As String = "UzigzkvgcJ8wIkJyriK6EnnazjVhttYW6YaiMiVeSvRWWWR0d5pQmFHCo5lvxKwn14oJv459/npzqF6CqX7NeXHmC6WY/CQdjvdfr+reK9eNeLJLWmN0bkoxcSke3d43POnPQUzsaDE="
    Public Shared Text71 As String = Decrypt(Encoded71)
    Public Shared Encoded72 As String = "cykPbdJeQxKd70Eh94jVUTrQNT9arcLe"
    Public Shared Text72 As String = Decrypt(Encoded72)
    Public Shared Encoded73 As String = "maTuHIVHVFl5e90dRxUcRkXrwVxlOVZN++pkO5UKh9jfDO0RRMTpZw=="
    Public Shared Text73 As String = Decrypt(Encoded73)
    ''' <summary>
    ''' This 16-byte text recurs at Encoded457, 477, 488, 531, 547, 563, 574, 580, 589, 595, 604,
    ''' 610 and 626.
    ''' </summary>
    Public Shared Encoded74 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text74 As String = Decrypt(Encoded74)
    ''' <summary>
    ''' Encoded75 is 12 characters ending in one '=', which gives 3 × 3 − 1 = 8 bytes, a single
    ''' block. The same text is used at Encoded80, 95, 97, 98, 99, 454, 455, 638, 641 and 655.
    ''' </summary>
    Public Shared Encoded75 As String = "z7Tv4dDAPx4="
    Public Shared Text75 As String = Decrypt(Encoded75)
    ''' <summary>
    ''' Encoded81 to Encoded84 mirror Encoded76 to Encoded79. Entries 82, 83 and 84 repeat 77, 78
    ''' and 79 exactly, but Encoded81 differs from Encoded76.
    ''' </summary>
    Public Shared Encoded76 As String = "WitxsO+Y5KS3p+uHqJHoh1xB2tgjY6dNWJqnqPzaUfbiZJ/AGKob5JI+jQ3vjoVNmJ1+zphh9AoREfcTpB1nsYTGISnMrnapJ7Q01FBs/6B9LqJ9sj43fQ=="
    Public Shared Text76 As String = Decrypt(Encoded76)
    Public Shared Encoded77 As String = "5x4cc2oOxvN8mPKz9pHzTiJzyi8R25sG"
    Public Shared Text77 As String = Decrypt(Encoded77)
    Public Shared Encoded78 As String = "euCZx/UznV3SzT/tiQbM9N8VZLfkiEnLQBN+5+uICICuU+6kqoU82W9UyKQy7X77UCdWo5GBa4lFrTq4Eqavef1nRrpAechegI8hmc4utwv4yXHcW7fwutmngZH43AGSnxK74qU9r3w="
    Public Shared Text78 As String = Decrypt(Encoded78)
    Public Shared Encoded79 As String = "5x4cc2oOxvN8mPKz9pHzThjb0TDtGzvCi2h2npOm2la8tVyxdUkN6w=="
    Public Shared Text79 As String = Decrypt(Encoded79)
    Public Shared Encoded80 As String = "z7Tv4dDAPx4="
    Public Shared Text80 As String = Decrypt(Encoded80)
    Public Shared Encoded81 As String = "WitxsO+Y5KS3p+uHqJHoh1xB2tgjY6dNWJqnqPzaUfbiZJ/AGKob5PEdUlEYUhaoSXbf2WK4IM84BXfUU0FXp+9rwmASuS7ivoVirIJ4s+8uG6aajYrZXA=="
    Public Shared Text81 As String = Decrypt(Encoded81)
    Public Shared Encoded82 As String = "5x4cc2oOxvN8mPKz9pHzTiJzyi8R25sG"
    Public Shared Text82 As String = Decrypt(Encoded82)
    Public Shared Encoded83 As String = "euCZx/UznV3SzT/tiQbM9N8VZLfkiEnLQBN+5+uICICuU+6kqoU82W9UyKQy7X77UCdWo5GBa4lFrTq4Eqavef1nRrpAechegI8hmc4utwv4yXHcW7fwutmngZH43AGSnxK74qU9r3w="
    Public Shared Text83 As String = Decrypt(Encoded83)
    Public Shared Encoded84 As String = "5x4cc2oOxvN8mPKz9pHzThjb0TDtGzvCi2h2npOm2la8tVyxdUkN6w=="
    Public Shared Text84 As String = Decrypt(Encoded84)
    ''' <summary>
    ''' Encoded85 is 108 characters ending in one '=', so it decodes to 27 × 3 − 1 = 80 bytes, which
    ''' is ten blocks. Text85 therefore has 36 to 39 characters.
    ''' </summary>
    Public Shared Encoded85 As String = "orEJw4+3lFDZ+VQsU2jPqwU0zjN6JjNhExvML1hCamtZt6//u31AgiQ8wPhy2D5xcuE/Hk1+2t7x0ynaX4T6OhCxHOYYhJX5hRYEnwRrOqw="
    Public Shared Text85 As String = Decrypt(Encoded85)
    Public Shared Encoded86 As String = "bBtPJIexb2Q3D6hLPWy6/LTzNJ2M7X+WvkuRV4n328g="
    Public Shared Text86 As String = Decrypt(Encoded86)
    Public Shared Encoded87 As String = "qnasG7dP95ohXV4ms6fiGBAt0rQ7h8ZnF46BvqUqrMKBxvomoPLrlw=="
    Public Shared Text87 As String = Decrypt(Encoded87)
    Public Shared Encoded88 As String = "bMNjrrCGaXpZ/7L/RIEUi1ddrLf4MBfE"
    Public Shared Text88 As String = Decrypt(Encoded88)
    ''' <summary>
    ''' Encoded440, Encoded466 and Encoded551 repeat this 8-byte text.
    ''' </summary>
    Public Shared Encoded89 As String = "cErvV4JS5c8="
    Public Shared Text89 As String = Decrypt(Encoded89)
    ''' <summary>
    ''' Encoded652 repeats this text.
    ''' </summary>
    Public Shared Encoded90 As String = "fC/glNeaOtw="
    Public Shared Text90 As String = Decrypt(Encoded90)
    Public Shared Encoded91 As String = "maTuHIVHVFmqGLOBvNOWuDRSyPgCdy0h"
    Public Shared Text91 As String = Decrypt(Encoded91)
    Public Shared Encoded92 As String = "dpwPk8hZfd67EMDp96vx7Q=="
    Public Shared Text92 As String = Decrypt(Encoded92)
    Public Shared Encoded93 As String = "maTuHIVHVFlLHMBNfIP6yzKUDW0Tt2R3"
    Public Shared Text93 As String = Decrypt(Encoded93)
    Public Shared Encoded94 As String = "78BQKqllo4IP+JmdkM2bXLAFFHsaTVMZ"
    Public Shared Text94 As String = Decrypt(Encoded94)
    Public Shared Encoded95 As String = "z7Tv4dDAPx4="
    Public Shared Text95 As String = Decrypt(Encoded95)
    ''' <summary>
    ''' Encoded100 and Encoded654 repeat this text.
    ''' </summary>
    Public Shared Encoded96 As String = "f7DLVxjIL3w="
    Public Shared Text96 As String = Decrypt(Encoded96)
    Public Shared Encoded97 As String = "z7Tv4dDAPx4="
    Public Shared Text97 As String = Decrypt(Encoded97)
    Public Shared Encoded98 As String = "z7Tv4dDAPx4="
    Public Shared Text98 As String = Decrypt(Encoded98)
    Public Shared Encoded99 As String = "z7Tv4dDAPx4="
    Public Shared Text99 As String = Decrypt(Encoded99)
    Public Shared Encoded100 As String = "f7DLVxjIL3w="
    Public Shared Text100 As String = Decrypt(Encoded100)
    Public Shared Encoded101 As String = "ZJ1IfZxshl4ELsQj2yU1gV+MmURcPM9HKSD0J1RcSCPNlDAU7bmwMIARPFTdyH9P"
    Public Shared Text101 As String = Decrypt(Encoded101)
    Public Shared Encoded102 As String = "qnasG7dP95ohXV4ms6fiGBAt0rQ7h8ZnF46BvqUqrMKBxvomoPLrlw=="
    Public Shared Text102 As String = Decrypt(Encoded102)
    Public Shared Encoded103 As String = "jRRII/9QHGmUQUw3N7ddBA=="
    Public Shared Text103 As String = Decrypt(Encoded103)
    Public Shared Encoded104 As String = "/mrtxRnfPG9yKQ+GsnSgK9KcmgI6xkilb41MEy3nTkrnTw6k8Ul8qsC79NNE/1q3"
    Public Shared Text104 As String = Decrypt(Encoded104)
    Public Shared Encoded105 As String = "bSvGpLeTyHqS8U3tGQ5aXEGvfPyrQ9oRHg0gMUnOtHQTnB+FWWsGiKw4HZs8KHnf"
    Public Shared Text105 As String = Decrypt(Encoded105)
    Public Shared Encoded106 As String = "bSvGpLeTyHqS8U3tGQ5aXEGrAc4crIokQLXE5N83IGo9NCekEIeT8V48pQ2PStle"
    Public Shared Text106 As String = Decrypt(Encoded106)
    Public Shared Encoded107 As String = "bSvGpLeTyHqS8U3tGQ5aXEot9hOKY8bhJ+cVpko88aI+bGN7yL+LGYuZsFEvH7Gq"
    Public Shared Text107 As String = Decrypt(Encoded107)
    Public Shared Encoded108 As String = "bSvGpLeTyHqS8U3tGQ5aXEot9hOKY8bhpZu/vH048JTm++nTMkGUT5vJXOi98h+e"
    Public Shared Text108 As String = Decrypt(Encoded108)
    Public Shared Encoded109 As String = "bSvGpLeTyHqS8U3tGQ5aXNsRtG+lU7fNraDu+rxCmHYpxut+QEr2aql/sP5WUPU9"
    Public Shared Text109 As String = Decrypt(Encoded109)
    Public Shared Encoded110 As String = "bSvGpLeTyHqS8U3tGQ5aXAnIDQfuuCqGxoS9iB+Y/vIrWIshSsZNgAmnXvF2/Bgt"
    Public Shared Text110 As String = Decrypt(Encoded110)
    Public Shared Encoded111 As String = "MK48GFcXIbnn6xAZ+LrQCO4m11DnXksYlnrFMXHryLkIS3giuAYumOVS/erChNjr"
    Public Shared Text111 As String = Decrypt(Encoded111)
    Public Shared Encoded112 As String = "bSvGpLeTyHqS8U3tGQ5aXA/clEbhDHeTTjDOzSUOJ/+gVQX852Rtm5gBVqFnztHJ"
    Public Shared Text112 As String = Decrypt(Encoded112)
    Public Shared Encoded113 As String = "bSvGpLeTyHqS8U3tGQ5aXK82FBsBSkeElmOhO8qrBPZpLiygqMr5uQ=="
    Public Shared Text113 As String = Decrypt(Encoded113)
    Public Shared Encoded114 As String = "bSvGpLeTyHqS8U3tGQ5aXPOa5Ntt0LxZlmOPscjCY1eAKXYHX3HHyA=="
    Public Shared Text114 As String = Decrypt(Encoded114)
    Public Shared Encoded115 As String = "bSvGpLeTyHqS8U3tGQ5aXDmGlAj+4p6Z6i2EKBdnmqZH/kO+VZkISg=="
    Public Shared Text115 As String = Decrypt(Encoded115)
    Public Shared Encoded116 As String = "S7kjuqOH6sRSvFEcRamU1yiYZPEdoPVE"
    Public Shared Text116 As String = Decrypt(Encoded116)
    Public Shared Encoded117 As String = "gZjWR9xuxfJEdPWoD/tCwA=="
    Public Shared Text117 As String = Decrypt(Encoded117)
    Public Shared Encoded118 As String = "S7kjuqOH6sT3QJEYQvwgEDYrORzmIBho"
    Public Shared Text118 As String = Decrypt(Encoded118)
    ''' <summary>
    ''' This 24-byte text is used again at Encoded395, 421, 422, 423, 424, 499, 500 and 642.
    ''' </summary>
    Public Shared Encoded119 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text119 As String = Decrypt(Encoded119)
    Public Shared Encoded120 As String = "1IMk8zh0x/ajijymDDm6axgyKSenMbWmvwEEQ9xHY42HrPAac8gy1aGv88Pywp+avG+/Jt4gtVDVZfl0jGFuOA=="
    Public Shared Text120 As String = Decrypt(Encoded120)
    Public Shared Encoded121 As String = "hpvnayy7+fAOZ8jMoOZLBug3CGf6xmy5"
    Public Shared Text121 As String = Decrypt(Encoded121)
    Public Shared Encoded122 As String = "ZnEYVEDB5Ec3qJRdHBHs7HNBVhozRawhNTuBjX54rJp44LLq00HrNA=="
    Public Shared Text122 As String = Decrypt(Encoded122)
    Public Shared Encoded123 As String = "XqfrUqo1vhe5LfPIT0PePFE4K2J5ujnv"
    Public Shared Text123 As String = Decrypt(Encoded123)
    Public Shared Encoded124 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0M61vOYl+biqg=="
    Public Shared Text124 As String = Decrypt(Encoded124)
    Public Shared Encoded125 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iRY1yFusj6i8="
    Public Shared Text125 As String = Decrypt(Encoded125)
    ''' <summary>
    ''' Encoded302 repeats this text.
    ''' </summary>
    Public Shared Encoded126 As String = "5v3pVJpM3eJtLzrVxdxz+A=="
    Public Shared Text126 As String = Decrypt(Encoded126)
    Public Shared Encoded127 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iF0Yg9Qy+VvaMGHR00S6/GA=="
    Public Shared Text127 As String = Decrypt(Encoded127)
    Public Shared Encoded128 As String = "IgffShT1Rc/lTOGBuDu8WfOoCYU44/h5Ru8faGr2DFI="
    Public Shared Text128 As String = Decrypt(Encoded128)
    Public Shared Encoded129 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0PLXkOtoBwh3Q=="
    Public Shared Text129 As String = Decrypt(Encoded129)
    Public Shared Encoded130 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iXoE9l82ccub7MvNkztNqcRjVqaMdZJoC"
    Public Shared Text130 As String = Decrypt(Encoded130)
    ''' <summary>
    ''' Encoded306 repeats this text.
    ''' </summary>
    Public Shared Encoded131 As String = "ASqMV95IdNAggdAk3VH1YxXkIHsEYbT3dUPDlSHT6GRF24fctFau/Q=="
    Public Shared Text131 As String = Decrypt(Encoded131)
    Public Shared Encoded132 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iDRSQtVPnpA27XIAQXL+Ny9QnucYD7kVB"
    Public Shared Text132 As String = Decrypt(Encoded132)
    ''' <summary>
    ''' Encoded308 repeats this text.
    ''' </summary>
    Public Shared Encoded133 As String = "HYOz7ps1C8W6wKuS0Fo4+qHiw1+vTLA5"
    Public Shared Text133 As String = Decrypt(Encoded133)
    Public Shared Encoded134 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0PB7ERvlrd0OA=="
    Public Shared Text134 As String = Decrypt(Encoded134)
    Public Shared Encoded135 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5is/jbplAAWitw9K9Aya1WhYCQH5dEzvM8W/aKLzB7+ws="
    Public Shared Text135 As String = Decrypt(Encoded135)
    Public Shared Encoded136 As String = "X3YUq2kwob+jEjF77go2dg9vU8ClqDHn0mSTOm9JUCmfO/5YHfLKTg=="
    Public Shared Text136 As String = Decrypt(Encoded136)
    Public Shared Encoded137 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0Pu36/9upwXBg=="
    Public Shared Text137 As String = Decrypt(Encoded137)
    Public Shared Encoded138 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iAjHf3v+a7uZJboAJM27JhNd8bxFx/xF9"
    Public Shared Text138 As String = Decrypt(Encoded138)
    ''' <summary>
    ''' Encoded312 repeats this text.
    ''' </summary>
    Public Shared Encoded139 As String = "q5V9juvIMOWKEUQuiTXi5NOVxhuei9Br"
    Public Shared Text139 As String = Decrypt(Encoded139)
    Public Shared Encoded140 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iid+7NX4CbirYhJHLoRIDZnUgpESl4WmsEf8VrIX0h0U="
    Public Shared Text140 As String = Decrypt(Encoded140)
    ''' <summary>
    ''' Encoded314 repeats this text.
    ''' </summary>
    Public Shared Encoded141 As String = "AcAh3Flgeb10Oz8SXkkpnntcxOv/pBffm3ETCmlnaek="
    Public Shared Text141 As String = Decrypt(Encoded141)
    Public Shared Encoded142 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0OCwtZNJ6GG2w=="
    Public Shared Text142 As String = Decrypt(Encoded142)
    Public Shared Encoded143 As String = "3oaqAvaz5dI7e7f+2epRJhDEs2X+zI5iDl4L2dFGDJX1Ce5bKlh5xA=="
    Public Shared Text143 As String = Decrypt(Encoded143)
    Public Shared Encoded144 As String = "225a+m9xzeOT0cRATFbzpqHaxgwXUyuvGPh1AFw9fhJq1KvJkRGFTm3JazIhBQIN"
    Public Shared Text144 As String = Decrypt(Encoded144)
    Public Shared Encoded145 As String = "3oaqAvaz5dI7e7f+2epRJoodTyo4sTbhlIO8ONgvRoU="
    Public Shared Text145 As String = Decrypt(Encoded145)
    ''' <summary>
    ''' Encoded278 holds the same text, earlier in the declaration order, so Text278 is produced
    ''' before Text146.
    ''' </summary>
    Public Shared Encoded146 As String = "OXtroz6HQ1gMn1l1oGeVtuCRq5qbZlE3NW+YJLK1HsU="
    Public Shared Text146 As String = Decrypt(Encoded146)
    Public Shared Encoded147 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByssrf6q8XXgQ=="
    Public Shared Text147 As String = Decrypt(Encoded147)
    Public Shared Encoded148 As String = "4felHMDu3RZR66WN8Fh/bI7FSZ+i4hi2c+TGeXOp5WE="
    Public Shared Text148 As String = Decrypt(Encoded148)
    Public Shared Encoded149 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByaOp+Ut0/4cA=="
    Public Shared Text149 As String = Decrypt(Encoded149)
    Public Shared Encoded150 As String = "kRQw5tFP9MhFm8G3yaRsh1iYKM5LhAeDyOTdHRCi4KfixmIoRDDHllNyMoyttdpG"
    Public Shared Text150 As String = Decrypt(Encoded150)
    Public Shared Encoded151 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0Na/51p4nZeZA=="
    Public Shared Text151 As String = Decrypt(Encoded151)
    Public Shared Encoded152 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jBw0j4b4jSzbXg=="
    Public Shared Text152 As String = Decrypt(Encoded152)
    Public Shared Encoded153 As String = "B9V78nixySkdo/N7DFo5Er+tC6mnbwhwyqwqPmxtIOKj+tG8DjN+gltNgw9zPBBYALzAg9DtODc="
    Public Shared Text153 As String = Decrypt(Encoded153)
    Public Shared Encoded154 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByb4HlAmdtvjQ=="
    Public Shared Text154 As String = Decrypt(Encoded154)
    Public Shared Encoded155 As String = "4felHMDu3RZbiFUVLfJecNSwFSvUddNYLPQrqjyzZ785v1NJXONACtb52uKErltUQrJsgb3k0yo="
    Public Shared Text155 As String = Decrypt(Encoded155)
    Public Shared Encoded156 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jBz+mNY6DXGsJw=="
    Public Shared Text156 As String = Decrypt(Encoded156)
    Public Shared Encoded157 As String = "1IMk8zh0x/ajijymDDm6a/ZWadDWkyNpkoZ8/hJ4athA/OJy1otwFwEk+TuoCUxBUPzltb3HUaEG2wo76MZclw=="
    Public Shared Text157 As String = Decrypt(Encoded157)
    Public Shared Encoded158 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jBymDIxQoQ9kpg=="
    Public Shared Text158 As String = Decrypt(Encoded158)
    Public Shared Encoded159 As String = "9nwJBFdEJOff4GLdyrRgYLqZSLp+j7X1nSaBYE+s1+8mF9iBcRdYfL8znyJarlgQ"
    Public Shared Text159 As String = Decrypt(Encoded159)
    Public Shared Encoded160 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0MvFFDtvSCJRw=="
    Public Shared Text160 As String = Decrypt(Encoded160)
    Public Shared Encoded161 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByB1J6Al2XLog=="
    Public Shared Text161 As String = Decrypt(Encoded161)
    ''' <summary>
    ''' Encoded292 repeats this text.
    ''' </summary>
    Public Shared Encoded162 As String = "1IMk8zh0x/ajijymDDm6a2VrSDMSr2IeYqewYep/oZBkMp2bAYQ4ng=="
    Public Shared Text162 As String = Decrypt(Encoded162)
    Public Shared Encoded163 As String = "KFt/XpjOPOAYM1roiOUOhPcHJebHuK/KDJRk2kn7jByiU6Ss5hCvGA=="
    Public Shared Text163 As String = Decrypt(Encoded163)
    ''' <summary>
    ''' Encoded270 and Encoded294 repeat this text.
    ''' </summary>
    Public Shared Encoded164 As String = "Ax0W7gTAjUSDzqX8BeYzdR3xm/eCwnLvILGxXSywaA+Iv//mPqT4PA=="
    Public Shared Text164 As String = Decrypt(Encoded164)
    Public Shared Encoded165 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0MB4WM8n/qEGw=="
    Public Shared Text165 As String = Decrypt(Encoded165)
    Public Shared Encoded166 As String = "3oaqAvaz5dI7e7f+2epRJq7DI9/oRWdHNsaL6ziwhZVhBH8oBNGyQA=="
    Public Shared Text166 As String = Decrypt(Encoded166)
    ''' <summary>
    ''' Encoded660 and Encoded665 repeat this text.
    ''' </summary>
    Public Shared Encoded167 As String = "jDzsYbqKqH4E3pozpfayxequeaLfMvRE7LHePYKCQPU="
    Public Shared Text167 As String = Decrypt(Encoded167)
    Public Shared Encoded168 As String = "KFt/XpjOPOAYM1roiOUOhF7AYDvitVwhY9qB4FdET0NObMlY1UXTFQ=="
    Public Shared Text168 As String = Decrypt(Encoded168)
    Public Shared Encoded169 As String = "3oaqAvaz5dI7e7f+2epRJl1jUk3KUvpwfkDjQB5jdII="
    Public Shared Text169 As String = Decrypt(Encoded169)
    Public Shared Encoded170 As String = "Q4Pmng/hL/YtERqCZS3HYl+XorVwz/R3j3lzRiDfUS2psSTeObPhIg=="
    Public Shared Text170 As String = Decrypt(Encoded170)
    Public Shared Encoded171 As String = "bpbXrWY51YM092vg6ZBL71Q5TuyOBoBj"
    Public Shared Text171 As String = Decrypt(Encoded171)
    Public Shared Encoded172 As String = "32JP3jpaU4PX+OOJ4V2pE2iuyQG58o02dPVshymfv0NZHmKOBL7NWDnOKBGGWo88EtYLCfiP/A+dJYJB//y0nd2I3bmyabL6lL1AErmmo7nnKVCKx18smD3zD8/lznPaBByFYjyn0CpFapcl/YkazaFmZZ4BeErbCrou1elgBQlgWhrE+4BVjm9EiyeXtQ97u/tbL5JV09uCzFa7+vL3faoqq++G0isv"
    Public Shared Text172 As String = Decrypt(Encoded172)
    Public Shared Encoded173 As String = "6OqEiKku0MBmFzs0f8Tae6IDSAKu3lnWv0E5qB+mInu4Tu4JTP3leQ=="
    Public Shared Text173 As String = Decrypt(Encoded173)
    Public Shared Encoded174 As String = "6OqEiKku0MBmFzs0f8Tae6IDSAKu3lnWafmWZjalwgxOAA//sMdNGg=="
    Public Shared Text174 As String = Decrypt(Encoded174)
    ''' <summary>
    ''' Encoded175 is also stored at Encoded181, 186, 191, 196, 201, 206, 211, 216, 221, 369 and
    ''' 373.
    ''' </summary>
    Public Shared Encoded175 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text175 As String = Decrypt(Encoded175)
    ''' <summary>
    ''' Encoded177 equals Encoded176. Editing one of the two changes only that entry's text, and the
    ''' other keeps the old value.
    ''' </summary>
    Public Shared Encoded176 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufEwUVcEd0ViVBMa3bwx8zDg=="
    Public Shared Text176 As String = Decrypt(Encoded176)
    Public Shared Encoded177 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufEwUVcEd0ViVBMa3bwx8zDg=="
    Public Shared Text177 As String = Decrypt(Encoded177)
    Public Shared Encoded178 As String = "6JjKPcSrWVq/NriY2u5TRTnFDH3rL6QQlYYEQZ3MvubYQnKHG0XmmaJ8wKMLFx9VgGwnD+mu44/xYB8wRf1yIw=="
    Public Shared Text178 As String = Decrypt(Encoded178)
    Public Shared Encoded179 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToKYVYHa3YzVs="
    Public Shared Text179 As String = Decrypt(Encoded179)
    Public Shared Encoded180 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToxQAeCwumRUE="
    Public Shared Text180 As String = Decrypt(Encoded180)
    ''' <summary>
    ''' From here to Encoded220, entries fall into groups of five: this text, then two equal
    ''' entries, then two others. Encoded221 to Encoded224 repeat the first four places once more.
    ''' The two equal entries in each group are still decoded separately.
    ''' </summary>
    Public Shared Encoded181 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text181 As String = Decrypt(Encoded181)
    Public Shared Encoded182 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufqZqex/1nhcc9A3rzdG5HWw=="
    Public Shared Text182 As String = Decrypt(Encoded182)
    Public Shared Encoded183 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufqZqex/1nhcc9A3rzdG5HWw=="
    Public Shared Text183 As String = Decrypt(Encoded183)
    Public Shared Encoded184 As String = "dy6QMCfs5WDMx53yNvPZQMl3q4/haFHtfrXAok1vsFlqwAWxCMP4a/S9gJo++nfHL3Xp/zx8SYoI0av008GRtg=="
    Public Shared Text184 As String = Decrypt(Encoded184)
    Public Shared Encoded185 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToEOCddaTCy+g="
    Public Shared Text185 As String = Decrypt(Encoded185)
    Public Shared Encoded186 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text186 As String = Decrypt(Encoded186)
    Public Shared Encoded187 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf6aUoLDuJnsC4zcvUsYBJ6Q=="
    Public Shared Text187 As String = Decrypt(Encoded187)
    Public Shared Encoded188 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf6aUoLDuJnsC4zcvUsYBJ6Q=="
    Public Shared Text188 As String = Decrypt(Encoded188)
    Public Shared Encoded189 As String = "hRbwUblpEIVXLULMU4XiEE1TrVZe3OxhesFraPi0Nq5UbD87y3GBM65ZoOnUWRThzlqYtWj6Ado="
    Public Shared Text189 As String = Decrypt(Encoded189)
    Public Shared Encoded190 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dTo+uhfb5KdgkQ="
    Public Shared Text190 As String = Decrypt(Encoded190)
    Public Shared Encoded191 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text191 As String = Decrypt(Encoded191)
    Public Shared Encoded192 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7Egoyq73/iSYpcP6I5Ukyg=="
    Public Shared Text192 As String = Decrypt(Encoded192)
    Public Shared Encoded193 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7Egoyq73/iSYpcP6I5Ukyg=="
    Public Shared Text193 As String = Decrypt(Encoded193)
    Public Shared Encoded194 As String = "nNWBjRNZjzOOZKw/oz/ahJtdet9zNZbqX7dyT9WpdI383RgxAL86Sg=="
    Public Shared Text194 As String = Decrypt(Encoded194)
    Public Shared Encoded195 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToeNcjdDIl7xg="
    Public Shared Text195 As String = Decrypt(Encoded195)
    Public Shared Encoded196 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text196 As String = Decrypt(Encoded196)
    Public Shared Encoded197 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufAD5boBid5Uvp8rqC9Qky8w=="
    Public Shared Text197 As String = Decrypt(Encoded197)
    Public Shared Encoded198 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufAD5boBid5Uvp8rqC9Qky8w=="
    Public Shared Text198 As String = Decrypt(Encoded198)
    Public Shared Encoded199 As String = "JKphi+tLwAqnvYgLBgZ6tN4KZEdyO9KwIFpmapAbq1rrSdIwBcaB2jLgrLCnnkFT6u4O8+w/+hC+5S4rafgBK0GhRSf62y4pU4w5OE64M68="
    Public Shared Text199 As String = Decrypt(Encoded199)
    Public Shared Encoded200 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dTo++DZsM4/pO0="
    Public Shared Text200 As String = Decrypt(Encoded200)
    Public Shared Encoded201 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text201 As String = Decrypt(Encoded201)
    Public Shared Encoded202 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7GkfgqaJ7v8VWlWJFl3vzQ=="
    Public Shared Text202 As String = Decrypt(Encoded202)
    Public Shared Encoded203 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7GkfgqaJ7v8VWlWJFl3vzQ=="
    Public Shared Text203 As String = Decrypt(Encoded203)
    Public Shared Encoded204 As String = "JKphi+tLwAqnvYgLBgZ6tNE7Bx0QsPWnQ6B52l8v67AEAgOubgaBQGgjH6ZJCrEY5dV93HDupL8="
    Public Shared Text204 As String = Decrypt(Encoded204)
    Public Shared Encoded205 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToU66fTATTw6U="
    Public Shared Text205 As String = Decrypt(Encoded205)
    Public Shared Encoded206 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text206 As String = Decrypt(Encoded206)
    Public Shared Encoded207 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7AnyHQIirmtw4mskIIGelA=="
    Public Shared Text207 As String = Decrypt(Encoded207)
    Public Shared Encoded208 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf7AnyHQIirmtw4mskIIGelA=="
    Public Shared Text208 As String = Decrypt(Encoded208)
    Public Shared Encoded209 As String = "JKphi+tLwAqnvYgLBgZ6tM4JSBlmEl+hGd7CCN+/7un1/f7LsNQypeGTwkJq9QU0LYaYXaNRDj9C5HRjn6oYrQ=="
    Public Shared Text209 As String = Decrypt(Encoded209)
    Public Shared Encoded210 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToMkfUWAS/SIQ="
    Public Shared Text210 As String = Decrypt(Encoded210)
    Public Shared Encoded211 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text211 As String = Decrypt(Encoded211)
    Public Shared Encoded212 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf9zOIKgQYbR061Lh8R+FPPg=="
    Public Shared Text212 As String = Decrypt(Encoded212)
    Public Shared Encoded213 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGuf9zOIKgQYbR061Lh8R+FPPg=="
    Public Shared Text213 As String = Decrypt(Encoded213)
    Public Shared Encoded214 As String = "SI38Q6dvWz80T8RTEFr5bXqFcCUHHUPdUXHM+6cnaOMvoLRNhidiB82R52/D6evxRNtAPJfrKbG5RfLZ/mjIIWhsWgR8c+oM"
    Public Shared Text214 As String = Decrypt(Encoded214)
    Public Shared Encoded215 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dToA9ZtrH3c2P4="
    Public Shared Text215 As String = Decrypt(Encoded215)
    Public Shared Encoded216 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text216 As String = Decrypt(Encoded216)
    Public Shared Encoded217 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufJkgM0sNXKO9143IH6ylnaQ=="
    Public Shared Text217 As String = Decrypt(Encoded217)
    Public Shared Encoded218 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufJkgM0sNXKO9143IH6ylnaQ=="
    Public Shared Text218 As String = Decrypt(Encoded218)
    Public Shared Encoded219 As String = "JKphi+tLwAqnvYgLBgZ6tM4JSBlmEl+hGd7CCN+/7un1/f7LsNQypXUJO8k3ob2Vqzj2089IzdYug3R7bkyrpgllkP1OzOKo"
    Public Shared Text219 As String = Decrypt(Encoded219)
    Public Shared Encoded220 As String = "dLUsMNVaftIbMfV10JTt734OmBzH9dTo4YLhnPIckr4="
    Public Shared Text220 As String = Decrypt(Encoded220)
    Public Shared Encoded221 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text221 As String = Decrypt(Encoded221)
    Public Shared Encoded222 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufEhKZeBkpXKdjuuRoXu0PVg=="
    Public Shared Text222 As String = Decrypt(Encoded222)
    Public Shared Encoded223 As String = "dLUsMNVaftIcEFCfbX7eZClEJENfpGufEhKZeBkpXKdjuuRoXu0PVg=="
    Public Shared Text223 As String = Decrypt(Encoded223)
    Public Shared Encoded224 As String = "JKphi+tLwAqnvYgLBgZ6tMcZ14ncQeSciDkMRxeECZzgqVzSv94vyT86QGK0/rGsAGqLhJucAOQ1peH8mXAjIQ4c60az1xH9"
    Public Shared Text224 As String = Decrypt(Encoded224)
    ''' <summary>
    ''' From Encoded225 to Encoded254, entries come in threes: a distinct text, then the text of
    ''' Encoded226, then the text of Encoded227.
    ''' </summary>
    Public Shared Encoded225 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TJI8cemm6tmFA=="
    Public Shared Text225 As String = Decrypt(Encoded225)
    ''' <summary>
    ''' This 8-byte text is used here and in every third entry up to Encoded253, and again in the
    ''' ten entries Encoded666 to Encoded675.
    ''' </summary>
    Public Shared Encoded226 As String = "wyEcWs203JM="
    Public Shared Text226 As String = Decrypt(Encoded226)
    ''' <summary>
    ''' This text is 32 Base64 characters, which is 24 bytes. It recurs every third entry up to
    ''' Encoded254, and again at Encoded684.
    ''' </summary>
    Public Shared Encoded227 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text227 As String = Decrypt(Encoded227)
    Public Shared Encoded228 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TI3pJMSMgUJQQ=="
    Public Shared Text228 As String = Decrypt(Encoded228)
    Public Shared Encoded229 As String = "wyEcWs203JM="
    Public Shared Text229 As String = Decrypt(Encoded229)
    Public Shared Encoded230 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text230 As String = Decrypt(Encoded230)
    Public Shared Encoded231 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TKiF6ML51UdBQ=="
    Public Shared Text231 As String = Decrypt(Encoded231)
    Public Shared Encoded232 As String = "wyEcWs203JM="
    Public Shared Text232 As String = Decrypt(Encoded232)
    Public Shared Encoded233 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text233 As String = Decrypt(Encoded233)
    Public Shared Encoded234 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TKPtQuq+tA1GQ=="
    Public Shared Text234 As String = Decrypt(Encoded234)
    Public Shared Encoded235 As String = "wyEcWs203JM="
    Public Shared Text235 As String = Decrypt(Encoded235)
    Public Shared Encoded236 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text236 As String = Decrypt(Encoded236)
    Public Shared Encoded237 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TLYBUSwX1p21g=="
    Public Shared Text237 As String = Decrypt(Encoded237)
    Public Shared Encoded238 As String = "wyEcWs203JM="
    Public Shared Text238 As String = Decrypt(Encoded238)
    Public Shared Encoded239 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text239 As String = Decrypt(Encoded239)
    Public Shared Encoded240 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TLWZpgRXX4hgg=="
    Public Shared Text240 As String = Decrypt(Encoded240)
    Public Shared Encoded241 As String = "wyEcWs203JM="
    Public Shared Text241 As String = Decrypt(Encoded241)
    Public Shared Encoded242 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text242 As String = Decrypt(Encoded242)
    Public Shared Encoded243 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TLy5NZuegG0Ag=="
    Public Shared Text243 As String = Decrypt(Encoded243)
    Public Shared Encoded244 As String = "wyEcWs203JM="
    Public Shared Text244 As String = Decrypt(Encoded244)
    Public Shared Encoded245 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text245 As String = Decrypt(Encoded245)
    Public Shared Encoded246 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TKJ+lE6y1yzWA=="
    Public Shared Text246 As String = Decrypt(Encoded246)
    Public Shared Encoded247 As String = "wyEcWs203JM="
    Public Shared Text247 As String = Decrypt(Encoded247)
    Public Shared Encoded248 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text248 As String = Decrypt(Encoded248)
    Public Shared Encoded249 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TJV0Uf7X9Pzww=="
    Public Shared Text249 As String = Decrypt(Encoded249)
    Public Shared Encoded250 As String = "wyEcWs203JM="
    Public Shared Text250 As String = Decrypt(Encoded250)
    Public Shared Encoded251 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text251 As String = Decrypt(Encoded251)
    Public Shared Encoded252 As String = "dLUsMNVaftKNsqM+vY7600jSSpDLc61uVSPCBcXm7TLxgX7Tr0L4vg=="
    Public Shared Text252 As String = Decrypt(Encoded252)
    Public Shared Encoded253 As String = "wyEcWs203JM="
    Public Shared Text253 As String = Decrypt(Encoded253)
    Public Shared Encoded254 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text254 As String = Decrypt(Encoded254)
    Public Shared Encoded255 As String = "7jNNz/z5cMT7lIjj7ufRRS1L9Slibtm/n89K84t0tVMfKxCFr04gfsiSUIR61L3p"
    Public Shared Text255 As String = Decrypt(Encoded255)
    Public Shared Encoded256 As String = "X3YUq2kwob+WBD44eNSj4h03mh+hFOyn/HewYOS74/T0KKxb6P3KgdlFUCRVW+kX"
    Public Shared Text256 As String = Decrypt(Encoded256)
    Public Shared Encoded257 As String = "7jNNz/z5cMT7lIjj7ufRRS1L9Slibtm/6zIt1oBbpmupU+cK/u/UYgwG6Em1NBrD"
    Public Shared Text257 As String = Decrypt(Encoded257)
    Public Shared Encoded258 As String = "dkaev+aaV2e5ma0GAb6dFozwCIq7Mywm"
    Public Shared Text258 As String = Decrypt(Encoded258)
    Public Shared Encoded259 As String = "bpbXrWY51YM092vg6ZBL7zGIH+saOSFV"
    Public Shared Text259 As String = Decrypt(Encoded259)
    Public Shared Encoded260 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text260 As String = Decrypt(Encoded260)
    Public Shared Encoded261 As String = "yW3YFmRo9J88DnvZMgMjOzcR5YQj4BAH"
    Public Shared Text261 As String = Decrypt(Encoded261)
    Public Shared Encoded262 As String = "IgffShT1Rc87cJ+bRvgXSQ=="
    Public Shared Text262 As String = Decrypt(Encoded262)
    Public Shared Encoded263 As String = "+GVtChhcvEdHYdniHtz0/A=="
    Public Shared Text263 As String = Decrypt(Encoded263)
    Public Shared Encoded264 As String = "4felHMDu3RYEYHsFJmzm4CvoqDvhbKcT"
    Public Shared Text264 As String = Decrypt(Encoded264)
    Public Shared Encoded265 As String = "bpbXrWY51YM092vg6ZBL7yFtteMsbrDD"
    Public Shared Text265 As String = Decrypt(Encoded265)
    ''' <summary>
    ''' Encoded267 holds the same text as Encoded266.
    ''' </summary>
    Public Shared Encoded266 As String = "XvjDb7dUGTRNC3mG0fMDCgmHhdXNfr9U"
    Public Shared Text266 As String = Decrypt(Encoded266)
    Public Shared Encoded267 As String = "XvjDb7dUGTRNC3mG0fMDCgmHhdXNfr9U"
    Public Shared Text267 As String = Decrypt(Encoded267)
    Public Shared Encoded268 As String = "rKHXkejGi2TKqGda+tVcog=="
    Public Shared Text268 As String = Decrypt(Encoded268)
    Public Shared Encoded269 As String = "OsOjDP362HvmfD51H4TAQoT5ZYGzEV5CHtyPxnCsl+A="
    Public Shared Text269 As String = Decrypt(Encoded269)
    Public Shared Encoded270 As String = "Ax0W7gTAjUSDzqX8BeYzdR3xm/eCwnLvILGxXSywaA+Iv//mPqT4PA=="
    Public Shared Text270 As String = Decrypt(Encoded270)
    Public Shared Encoded271 As String = "OsOjDP362HvmfD51H4TAQoT5ZYGzEV5CzQhNMEFC4vpavp7UW6UzRA/wQtXeRcja"
    Public Shared Text271 As String = Decrypt(Encoded271)
    Public Shared Encoded272 As String = "a4EDkDtzhGEOjiAE+dbKkACMlfQxFYOsk94ZezTsBBqInH+hvdtq4w=="
    Public Shared Text272 As String = Decrypt(Encoded272)
    Public Shared Encoded273 As String = "OsOjDP362HvmfD51H4TAQoT5ZYGzEV5CxjOm4N/trGR+4H5j1iomVqsLD7BVzCXf"
    Public Shared Text273 As String = Decrypt(Encoded273)
    Public Shared Encoded274 As String = "mKDILQvjfV8+5Kfc80Hn3l/wEhofy2dN32b8k5ZeJSsT4k6TXnJ+zw=="
    Public Shared Text274 As String = Decrypt(Encoded274)
    Public Shared Encoded275 As String = "OsOjDP362HvmfD51H4TAQoT5ZYGzEV5CzQhNMEFC4vq4T/Ro3DHWaY8uv+0Mpv1++jitYDAp0PI="
    Public Shared Text275 As String = Decrypt(Encoded275)
    Public Shared Encoded276 As String = "Q4Pmng/hL/YaUN+onS3qYg=="
    Public Shared Text276 As String = Decrypt(Encoded276)
    Public Shared Encoded277 As String = "OsOjDP362HvmfD51H4TAQoT5ZYGzEV5CWlZznkoh1keO+Fdi0X3nUg=="
    Public Shared Text277 As String = Decrypt(Encoded277)
    Public Shared Encoded278 As String = "OXtroz6HQ1gMn1l1oGeVtuCRq5qbZlE3NW+YJLK1HsU="
    Public Shared Text278 As String = Decrypt(Encoded278)
    Public Shared Encoded279 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwr8Z0TZZGqy+E="
    Public Shared Text279 As String = Decrypt(Encoded279)
    Public Shared Encoded280 As String = "RDlB6anmFAsK191Nf/ztsseuT7lE+M7MEktmpLEuefo="
    Public Shared Text280 As String = Decrypt(Encoded280)
    Public Shared Encoded281 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwrGuoWdh42+86aGiCGoLpbVLUgfqXQP0d2IYYvjCxNhpfDyIJIYl549A=="
    Public Shared Text281 As String = Decrypt(Encoded281)
    Public Shared Encoded282 As String = "NTtucdZHgVKO8J3AdEj6JCj7XHaFzVL3TzqVmvsXebl/p/HHocXco9WBN3fPvFgX"
    Public Shared Text282 As String = Decrypt(Encoded282)
    Public Shared Encoded283 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwrU6bF21TQKL+QiJa+6Kp8atgqbd7NyGq7"
    Public Shared Text283 As String = Decrypt(Encoded283)
    Public Shared Encoded284 As String = "rQqEz/YqQkbXs1KMznwFPPkKrSbPjXh+4i6vi40Sro7gQpPu5PAsOS8Rcrk2MI9aIt7gad9jDdA="
    Public Shared Text284 As String = Decrypt(Encoded284)
    Public Shared Encoded285 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwrPqHgPhalrf1jW/OkTUe/4xKV2jNcZ6cdlixR+C8J+go2Mi7zJ2iuSA=="
    Public Shared Text285 As String = Decrypt(Encoded285)
    Public Shared Encoded286 As String = "1IMk8zh0x/ajijymDDm6ayW1NjlNjFEr3vO+3wR1tlZNzXvCp1auw2tpurYskEeYISKL6a3m+oyabHb9qDyZuw=="
    Public Shared Text286 As String = Decrypt(Encoded286)
    Public Shared Encoded287 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwru5Ff1YGKVHzSylqVa+U8aKxEePjHhqAXl/xAIk1BKv4="
    Public Shared Text287 As String = Decrypt(Encoded287)
    Public Shared Encoded288 As String = "uuFVs2FcMK/C7Ok5wnhGwQB+nVGh4O1IzdMKdq8ZcBg/W8rhtdUztWYMW0uwNP4I"
    Public Shared Text288 As String = Decrypt(Encoded288)
    Public Shared Encoded289 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwrgVijkyICyzVMtI8SIsPIUX1KWoc8uGazLyuPnw/DF5s="
    Public Shared Text289 As String = Decrypt(Encoded289)
    Public Shared Encoded290 As String = "4felHMDu3RZbiFUVLfJecEdwWXK3evs2JmVuoXk3TEcOsQlX/gyASWVNAHWqKQdrwacGBkzxZQs="
    Public Shared Text290 As String = Decrypt(Encoded290)
    Public Shared Encoded291 As String = "2Mb7ZMklKix5Ng/iQgIe/89xATzWHDHHKumjLpsE6Is="
    Public Shared Text291 As String = Decrypt(Encoded291)
    Public Shared Encoded292 As String = "1IMk8zh0x/ajijymDDm6a2VrSDMSr2IeYqewYep/oZBkMp2bAYQ4ng=="
    Public Shared Text292 As String = Decrypt(Encoded292)
    Public Shared Encoded293 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwrGEZylig6T9KbSl6gUG4SOjYjrnbXBfS4mKA2tCphDKqNXM1bPvGtNw=="
    Public Shared Text293 As String = Decrypt(Encoded293)
    Public Shared Encoded294 As String = "Ax0W7gTAjUSDzqX8BeYzdR3xm/eCwnLvILGxXSywaA+Iv//mPqT4PA=="
    Public Shared Text294 As String = Decrypt(Encoded294)
    Public Shared Encoded295 As String = "OsOjDP362HvmfD51H4TAQlsNycGaDxwru5Ff1YGKVHxnqTDFeJP+0VlO5dD/kQP7"
    Public Shared Text295 As String = Decrypt(Encoded295)
    Public Shared Encoded296 As String = "J3A4gOXn/cYrtaWx4+8NfJKSzSphRiYs"
    Public Shared Text296 As String = Decrypt(Encoded296)
    Public Shared Encoded297 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxn4TULRQu5Feg=="
    Public Shared Text297 As String = Decrypt(Encoded297)
    Public Shared Encoded298 As String = "PsgtDwyNG8JK/NlaSc8WxKCiQUM/9JtGwfRM4WmC75M="
    Public Shared Text298 As String = Decrypt(Encoded298)
    Public Shared Encoded299 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxmdQZ1lBvEaQd1OGru6aNrr"
    Public Shared Text299 As String = Decrypt(Encoded299)
    Public Shared Encoded300 As String = "Gu+NaE2IaIaHLvUDcL4G0PFIsk8W4EebFyqj3HtR+Cw="
    Public Shared Text300 As String = Decrypt(Encoded300)
    Public Shared Encoded301 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxlkEjVHVwgM/FJdoH0Et6a8VlJ/PM2CC44kPY6jL8Y64w=="
    Public Shared Text301 As String = Decrypt(Encoded301)
    Public Shared Encoded302 As String = "5v3pVJpM3eJtLzrVxdxz+A=="
    Public Shared Text302 As String = Decrypt(Encoded302)
    Public Shared Encoded303 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodjE7fiC3nUfs="
    Public Shared Text303 As String = Decrypt(Encoded303)
    Public Shared Encoded304 As String = "5v3pVJpM3eIq+ZTvvnoGCpRMS24qb9HuW/RKw2v7NYw="
    Public Shared Text304 As String = Decrypt(Encoded304)
    Public Shared Encoded305 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodvCfmPGSr1lM6SAZY3rua2Q=="
    Public Shared Text305 As String = Decrypt(Encoded305)
    Public Shared Encoded306 As String = "ASqMV95IdNAggdAk3VH1YxXkIHsEYbT3dUPDlSHT6GRF24fctFau/Q=="
    Public Shared Text306 As String = Decrypt(Encoded306)
    Public Shared Encoded307 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodkaMrDFpJXof6joQ055RMhjxdPLcP9Pba"
    Public Shared Text307 As String = Decrypt(Encoded307)
    Public Shared Encoded308 As String = "HYOz7ps1C8W6wKuS0Fo4+qHiw1+vTLA5"
    Public Shared Text308 As String = Decrypt(Encoded308)
    Public Shared Encoded309 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNoddYa263KGszilm49L1udX0Q5UVHUCxBVP"
    Public Shared Text309 As String = Decrypt(Encoded309)
    Public Shared Encoded310 As String = "y3y/bMCVI3rRqFcr89c7e8ZI02yiX6m+vOi7ppVqQuUt+W/JqTfy/g=="
    Public Shared Text310 As String = Decrypt(Encoded310)
    Public Shared Encoded311 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodCx88pEjAGH3b9sOq0VhalBg7UK72fy+LpXVojgr8RTQ="
    Public Shared Text311 As String = Decrypt(Encoded311)
    Public Shared Encoded312 As String = "q5V9juvIMOWKEUQuiTXi5NOVxhuei9Br"
    Public Shared Text312 As String = Decrypt(Encoded312)
    Public Shared Encoded313 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodzpVWKxWpijEK7DP/1oMOKNSAGlBA2cic"
    Public Shared Text313 As String = Decrypt(Encoded313)
    Public Shared Encoded314 As String = "AcAh3Flgeb10Oz8SXkkpnntcxOv/pBffm3ETCmlnaek="
    Public Shared Text314 As String = Decrypt(Encoded314)
    Public Shared Encoded315 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodZSRddkLpVns943G0n/ycxvGD5CzWqzspSwa4ZPmdbcw="
    Public Shared Text315 As String = Decrypt(Encoded315)
    Public Shared Encoded316 As String = "225a+m9xzePD4/T46yBmuQ=="
    Public Shared Text316 As String = Decrypt(Encoded316)
    Public Shared Encoded317 As String = "OsOjDP362HvmfD51H4TAQgdgmG8roNodC2IJi2t68NBsu6h/jIjgEA=="
    Public Shared Text317 As String = Decrypt(Encoded317)
    Public Shared Encoded318 As String = "fqHdCTlYAkZzX2/+zfKkc4KcMPKVNB3k"
    Public Shared Text318 As String = Decrypt(Encoded318)
    Public Shared Encoded319 As String = "2Mb7ZMklKix5Ng/iQgIe/89xATzWHDHHMY0WGUv8Q90="
    Public Shared Text319 As String = Decrypt(Encoded319)
    ''' <summary>
    ''' Encoded320 and Encoded321 repeat the text of Encoded3 once more.
    ''' </summary>
    Public Shared Encoded320 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    Public Shared Text320 As String = Decrypt(Encoded320)
    Public Shared Encoded321 As String = "kC8MOdM5W19S4jrPqGvb2cctCL2LQ3l8"
    Public Shared Text321 As String = Decrypt(Encoded321)
    Public Shared Encoded322 As String = "kC8MOdM5W19SHCLKaLlSLw=="
    Public Shared Text322 As String = Decrypt(Encoded322)
    Public Shared Encoded323 As String = "Mt5BvuduB5gIqgRaHMNKCuYOQuxT5xV3UzTGx26FfnY="
    Public Shared Text323 As String = Decrypt(Encoded323)
    Public Shared Encoded324 As String = "Mt5BvuduB5gIqgRaHMNKCuYOQuxT5xV3gUO/Dp3XPOo="
    Public Shared Text324 As String = Decrypt(Encoded324)
    Public Shared Encoded325 As String = "//79wvMKamDtwMshqyDmV/xhNvS6H7pjn9DRu4dUgOY="
    Public Shared Text325 As String = Decrypt(Encoded325)
    Public Shared Encoded326 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxkzwbIpf00PhdbbKfh/eccYsALqsxip8Jk="
    Public Shared Text326 As String = Decrypt(Encoded326)
    Public Shared Encoded327 As String = "PsgtDwyNG8JK/NlaSc8WxKCiQUM/9JtGwfRM4WmC75M="
    Public Shared Text327 As String = Decrypt(Encoded327)
    Public Shared Encoded328 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxkgnjC7bWhjlxk87G7rlN64pHjD+qXTWLF/PQb7vhFAEw=="
    Public Shared Text328 As String = Decrypt(Encoded328)
    Public Shared Encoded329 As String = "MF73yH6olLC9FccI8kSlgs0nnfsmweVVmdynSXLa26Kw4RCYTX+meUKHqSj26waX"
    Public Shared Text329 As String = Decrypt(Encoded329)
    Public Shared Encoded330 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxkgnjC7bWhjlxk87G7rlN64mg6lqdLq9UJAp1d+cfjuo89SCEgOY65b"
    Public Shared Text330 As String = Decrypt(Encoded330)
    Public Shared Encoded331 As String = "BgZ1QCR8BXegPv+KXIL8nqyl2M8dgTcY7JaMNMPsjZyeK1nxm8ei8yOj50ueoP6cdYiPzuyw4Ai0Olq7lQeIIg=="
    Public Shared Text331 As String = Decrypt(Encoded331)
    Public Shared Encoded332 As String = "OsOjDP362HvmfD51H4TAQrX3OFJoTDY3Gr3ZbWBhRxlTOu16P9j7Tumbz6yez6YixriqYd2OVLRk+P41dKeT0BitefiotZIK"
    Public Shared Text332 As String = Decrypt(Encoded332)
    Public Shared Encoded333 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text333 As String = Decrypt(Encoded333)
    Public Shared Encoded334 As String = "yW3YFmRo9J88DnvZMgMjO3GBCW+0rrNB"
    Public Shared Text334 As String = Decrypt(Encoded334)
    Public Shared Encoded335 As String = "LLh6ISA5a8FTPvZGcn9Gd/6rxCXVqtXT8SaNbwrYurrolHe6/S/QE+XPvXdr7WMS"
    Public Shared Text335 As String = Decrypt(Encoded335)
    Public Shared Encoded336 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text336 As String = Decrypt(Encoded336)
    Public Shared Encoded337 As String = "yW3YFmRo9J88DnvZMgMjO8JI8Q4K5KYJ"
    Public Shared Text337 As String = Decrypt(Encoded337)
    Public Shared Encoded338 As String = "ueXaQtfl88fAscv1CFQXvGom0LF1HIRSfP4G9Kp8buFG3e9z5CoetmxB9waSeVKD"
    Public Shared Text338 As String = Decrypt(Encoded338)
    Public Shared Encoded339 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text339 As String = Decrypt(Encoded339)
    Public Shared Encoded340 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaedlZR5qtoWw="
    Public Shared Text340 As String = Decrypt(Encoded340)
    Public Shared Encoded341 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text341 As String = Decrypt(Encoded341)
    Public Shared Encoded342 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text342 As String = Decrypt(Encoded342)
    Public Shared Encoded343 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaJSFtp59Qsuc="
    Public Shared Text343 As String = Decrypt(Encoded343)
    Public Shared Encoded344 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text344 As String = Decrypt(Encoded344)
    Public Shared Encoded345 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text345 As String = Decrypt(Encoded345)
    Public Shared Encoded346 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOa7RrRqWMv2V8="
    Public Shared Text346 As String = Decrypt(Encoded346)
    Public Shared Encoded347 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text347 As String = Decrypt(Encoded347)
    Public Shared Encoded348 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text348 As String = Decrypt(Encoded348)
    Public Shared Encoded349 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaoBJDZ6sOvPM="
    Public Shared Text349 As String = Decrypt(Encoded349)
    Public Shared Encoded350 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text350 As String = Decrypt(Encoded350)
    Public Shared Encoded351 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text351 As String = Decrypt(Encoded351)
    Public Shared Encoded352 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaP1qwYOaF8/c="
    Public Shared Text352 As String = Decrypt(Encoded352)
    Public Shared Encoded353 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text353 As String = Decrypt(Encoded353)
    Public Shared Encoded354 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text354 As String = Decrypt(Encoded354)
    Public Shared Encoded355 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaGS24W0PRgXQ="
    Public Shared Text355 As String = Decrypt(Encoded355)
    Public Shared Encoded356 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text356 As String = Decrypt(Encoded356)
    Public Shared Encoded357 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text357 As String = Decrypt(Encoded357)
    Public Shared Encoded358 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOa9stNiWU86qw="
    Public Shared Text358 As String = Decrypt(Encoded358)
    Public Shared Encoded359 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text359 As String = Decrypt(Encoded359)
    Public Shared Encoded360 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text360 As String = Decrypt(Encoded360)
    Public Shared Encoded361 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOaWxfgX71w0ko="
    Public Shared Text361 As String = Decrypt(Encoded361)
    Public Shared Encoded362 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text362 As String = Decrypt(Encoded362)
    Public Shared Encoded363 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text363 As String = Decrypt(Encoded363)
    Public Shared Encoded364 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOa6MB6G79Y6Ag="
    Public Shared Text364 As String = Decrypt(Encoded364)
    Public Shared Encoded365 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text365 As String = Decrypt(Encoded365)
    Public Shared Encoded366 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text366 As String = Decrypt(Encoded366)
    Public Shared Encoded367 As String = "dLUsMNVaftLPKKdCobNToV/cbmogCPOanri3h2MK0Hc="
    Public Shared Text367 As String = Decrypt(Encoded367)
    Public Shared Encoded368 As String = "maTuHIVHVFnms038vt0OUw=="
    Public Shared Text368 As String = Decrypt(Encoded368)
    Public Shared Encoded369 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text369 As String = Decrypt(Encoded369)
    Public Shared Encoded370 As String = "T9Wy97GSGDZTxiEtGiV4KrH8iLSi2Lq41m7f5jaLBm2W4ZkHZ6uX9Q=="
    Public Shared Text370 As String = Decrypt(Encoded370)
    Public Shared Encoded371 As String = "T9Wy97GSGDZTxiEtGiV4KrH8iLSi2Lq41m7f5jaLBm2W4ZkHZ6uX9Q=="
    Public Shared Text371 As String = Decrypt(Encoded371)
    Public Shared Encoded372 As String = "X61QcXZl+EbtNNTkS9Y6HwaX2moDYnzD9m1GRLkvwFxaNJILRpG1RuFf1ZxonnedKZaG4GbwXAk="
    Public Shared Text372 As String = Decrypt(Encoded372)
    Public Shared Encoded373 As String = "XzRTdINLq/d+s/Q8Q9y9XxJDcIVf+I0P"
    Public Shared Text373 As String = Decrypt(Encoded373)
    Public Shared Encoded374 As String = "T9Wy97GSGDZ4aN/2znQByjNGnpKp/C9G3e6MO2wkAjZ6B86Zg1WUVA=="
    Public Shared Text374 As String = Decrypt(Encoded374)
    Public Shared Encoded375 As String = "T9Wy97GSGDZ4aN/2znQByjNGnpKp/C9G3e6MO2wkAjZ6B86Zg1WUVA=="
    Public Shared Text375 As String = Decrypt(Encoded375)
    Public Shared Encoded376 As String = "4felHMDu3RZfRtlGf3r7q6pxlURkJFaDYhH7H45w15vMKbm9TP+E6atatJjUzB1m"
    Public Shared Text376 As String = Decrypt(Encoded376)
    Public Shared Encoded377 As String = "jHAyeJ9PC08+/ITxXQfp2afY1OUFZOVW"
    Public Shared Text377 As String = Decrypt(Encoded377)
    Public Shared Encoded378 As String = "6OqEiKku0MCC63M72v5Sgefds21ohtUdrk7gZe1o4XxCu8+9r+d2ow=="
    Public Shared Text378 As String = Decrypt(Encoded378)
    Public Shared Encoded379 As String = "tROfDINvJcFFCgb++KV8XAs3rT7dr7IDn/HTQ7QJy2E="
    Public Shared Text379 As String = Decrypt(Encoded379)
    Public Shared Encoded380 As String = "6OqEiKku0MCC63M72v5Sgdk1s5ApkxDyEiJEGGi/nokRmWsIhkqvBjs/DwT+PIGk06DlCC9ogSRV3bJYhVoCvQ=="
    Public Shared Text380 As String = Decrypt(Encoded380)
    Public Shared Encoded381 As String = "8FqZZpK5hT0Iri+FpVowwCdo0gjiPhzhUkPUnLRpIkzEK4PPf/jVrw=="
    Public Shared Text381 As String = Decrypt(Encoded381)
    Public Shared Encoded382 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text382 As String = Decrypt(Encoded382)
    Public Shared Encoded383 As String = "6OqEiKku0MCC63M72v5Sgdk1s5ApkxDyEiJEGGi/nokRmWsIhkqvBly0rKqGuvax"
    Public Shared Text383 As String = Decrypt(Encoded383)
    Public Shared Encoded384 As String = "1IMk8zh0x/aNlfj+H28MAuVO1eVB6/nUTjKqOgAo284="
    Public Shared Text384 As String = Decrypt(Encoded384)
    Public Shared Encoded385 As String = "URXDTuxriAsNz6uWvRjvLKxghdDDCU/+"
    Public Shared Text385 As String = Decrypt(Encoded385)
    Public Shared Encoded386 As String = "/W02hiRxEIKbYB7gRF8UMxpR4Dubg40nll/7rHdd7OAE6q6mjoTNauo34SfwZtDP"
    Public Shared Text386 As String = Decrypt(Encoded386)
    Public Shared Encoded387 As String = "cykPbdJeQxJ8Xky8nOrnjOPtfmejDPq0"
    Public Shared Text387 As String = Decrypt(Encoded387)
    Public Shared Encoded388 As String = "rQqEz/YqQkbXs1KMznwFPLUNuSl+Q7D4a5K/vQhQjnzBl/+0JklEh6snRtazUKsyf6axU9/yIy14x4MdskZ2Qnn7g/rmSNC9ezTfp0Gd8aqpXeCjtvtZyyz+05LKpK4I"
    Public Shared Text388 As String = Decrypt(Encoded388)
    Public Shared Encoded389 As String = "JeAppiw5wHRAj/iQ6e9D79cz+3s+85t1YOgl0omcX2YD2Qyl7lK+a5jp3ZJjECn4NpxYZ8JPjfSHtjPeahEe1Q=="
    Public Shared Text389 As String = Decrypt(Encoded389)
    Public Shared Encoded390 As String = "HZURZF/z5CpGroLUsMcsjfq5YHnPwPYL97k6IkqjdfVteR/O0GZIYw=="
    Public Shared Text390 As String = Decrypt(Encoded390)
    Public Shared Encoded391 As String = "G4gnTAXodfV0B0VYaGueVxwFZ9cmqegcL+tx1dzt1Ib/640AXJNN2Q2pT6zB9uCWtv6udU54vmUWGbxRCSKBTH3LoYq3BX/VRYXE4Kg63Bo="
    Public Shared Text391 As String = Decrypt(Encoded391)
    Public Shared Encoded392 As String = "VQSKYziVZqA="
    Public Shared Text392 As String = Decrypt(Encoded392)
    ''' <summary>
    ''' Encoded392 to Encoded394 are equal, and Encoded639 holds the same text too.
    ''' </summary>
    Public Shared Encoded393 As String = "VQSKYziVZqA="
    Public Shared Text393 As String = Decrypt(Encoded393)
    Public Shared Encoded394 As String = "VQSKYziVZqA="
    Public Shared Text394 As String = Decrypt(Encoded394)
    Public Shared Encoded395 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text395 As String = Decrypt(Encoded395)
    ''' <summary>
    ''' Encoded396 to Encoded398 are three equal entries.
    ''' </summary>
    Public Shared Encoded396 As String = "L0WRUGX9NkrIMPnsThNdWLjSY7xLmpV1"
    Public Shared Text396 As String = Decrypt(Encoded396)
    Public Shared Encoded397 As String = "L0WRUGX9NkrIMPnsThNdWLjSY7xLmpV1"
    Public Shared Text397 As String = Decrypt(Encoded397)
    Public Shared Encoded398 As String = "L0WRUGX9NkrIMPnsThNdWLjSY7xLmpV1"
    Public Shared Text398 As String = Decrypt(Encoded398)
    ''' <summary>
    ''' Encoded400 equals Encoded399.
    ''' </summary>
    Public Shared Encoded399 As String = "Nxf2ZH5KuqsFZO4JjPcF2mBdtocZa5Sx"
    Public Shared Text399 As String = Decrypt(Encoded399)
    Public Shared Encoded400 As String = "Nxf2ZH5KuqsFZO4JjPcF2mBdtocZa5Sx"
    Public Shared Text400 As String = Decrypt(Encoded400)
    ''' <summary>
    ''' Encoded489 and Encoded490 repeat this text.
    ''' </summary>
    Public Shared Encoded401 As String = "H4aGcJl9+7TlSwxJxrV54FAfqK8uzjIvzHbvCxJFf68="
    Public Shared Text401 As String = Decrypt(Encoded401)
    ''' <summary>
    ''' Encoded403 equals Encoded402.
    ''' </summary>
    Public Shared Encoded402 As String = "0WlG4Brv2hg6/V+iTkmT0ws8NQjC4HzcLiFHWHS6VShvd2ECKOpF1sjNH9XjpDEj+4VYIFwSoFw="
    Public Shared Text402 As String = Decrypt(Encoded402)
    Public Shared Encoded403 As String = "0WlG4Brv2hg6/V+iTkmT0ws8NQjC4HzcLiFHWHS6VShvd2ECKOpF1sjNH9XjpDEj+4VYIFwSoFw="
    Public Shared Text403 As String = Decrypt(Encoded403)
    Public Shared Encoded404 As String = "A3LetZoPR/h0k8ClFy21muEVXtgURfDr3nNiDWijhifXfbkRZ6PcQB9S6HimDGdrxhuzRq0YZ6SCWWj4y9QEfqsj468B9XXM"
    Public Shared Text404 As String = Decrypt(Encoded404)
    Public Shared Encoded405 As String = "RebbyBK+t7hkhbq/35hig2WY2rjCCsrSKXIoXiPeY3D+r1QplCs40EyK1rSbagMuJ6a8GHYkXjX2HkU+x3NoyBsPRuXsM+uy3tJsZ/rXPVq8U9wkIkJ5Fg=="
    Public Shared Text405 As String = Decrypt(Encoded405)
    Public Shared Encoded406 As String = "RebbyBK+t7hkhbq/35hig2WY2rjCCsrSKXIoXiPeY3D+r1QplCs40NzfjEQlX+ZeWVPHEzscpwL5lKx65ygrdUiya4r2akik/dFlXnWZfxsz1BIBBDWwqAhrBrfHqoLvzGbbCAGm8uA="
    Public Shared Text406 As String = Decrypt(Encoded406)
    ''' <summary>
    ''' This 8-byte text fills Encoded407 to Encoded411 and recurs at Encoded419, 478, 527, 538,
    ''' 539, 540, 541, 543, 560, 568, 621 and 622.
    ''' </summary>
    Public Shared Encoded407 As String = "bPCSKUb7Yw8="
    Public Shared Text407 As String = Decrypt(Encoded407)
    Public Shared Encoded408 As String = "bPCSKUb7Yw8="
    Public Shared Text408 As String = Decrypt(Encoded408)
    Public Shared Encoded409 As String = "bPCSKUb7Yw8="
    Public Shared Text409 As String = Decrypt(Encoded409)
    Public Shared Encoded410 As String = "bPCSKUb7Yw8="
    Public Shared Text410 As String = Decrypt(Encoded410)
    Public Shared Encoded411 As String = "bPCSKUb7Yw8="
    Public Shared Text411 As String = Decrypt(Encoded411)
    ''' <summary>
    ''' Encoded449, Encoded450 and Encoded620 repeat this text.
    ''' </summary>
    Public Shared Encoded412 As String = "PxVXF2zIFrX+MzSjcKrEiZDE+BalRmnS"
    Public Shared Text412 As String = Decrypt(Encoded412)
    ''' <summary>
    ''' Encoded416 repeats this text.
    ''' </summary>
    Public Shared Encoded413 As String = "cZ8y9ZeUOi0cSBzvAXHA9m6Miu0VJH7A+E8ln/wObN0ZmTo2Di6u3A=="
    Public Shared Text413 As String = Decrypt(Encoded413)
    Public Shared Encoded414 As String = "2sxLqCxEmk+KQDgluyDY8fIF5e+tU9fAjfGJVa8fb2LJVNvxMmJRXVjxrqfOtnlh6VOJsuBrVDyrag5aHzKdlSpRuxrdrKp6"
    Public Shared Text414 As String = Decrypt(Encoded414)
    Public Shared Encoded415 As String = "C+zUC59h2EjAVtZsZn1XTg=="
    Public Shared Text415 As String = Decrypt(Encoded415)
    Public Shared Encoded416 As String = "cZ8y9ZeUOi0cSBzvAXHA9m6Miu0VJH7A+E8ln/wObN0ZmTo2Di6u3A=="
    Public Shared Text416 As String = Decrypt(Encoded416)
    Public Shared Encoded417 As String = "2sxLqCxEmk+KQDgluyDY8fIF5e+tU9fAjfGJVa8fb2IlK6toLKssnNsapV6XJIlriWeWmFAurhJ1lDUaY9uO1w=="
    Public Shared Text417 As String = Decrypt(Encoded417)
    Public Shared Encoded418 As String = "yNROcSvZIFBsyZXWMeC05Dg1lytg008lP2yd/4dyjy0="
    Public Shared Text418 As String = Decrypt(Encoded418)
    Public Shared Encoded419 As String = "bPCSKUb7Yw8="
    Public Shared Text419 As String = Decrypt(Encoded419)
    Public Shared Encoded420 As String = "H4aGcJl9+7T2ezLMGa4yjwbGamgCZT0y6r7jJlmdFiWQcWurT9R1/tyhrFFHjCr79m1uVLMW5xk="
    Public Shared Text420 As String = Decrypt(Encoded420)
    Public Shared Encoded421 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text421 As String = Decrypt(Encoded421)
    Public Shared Encoded422 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text422 As String = Decrypt(Encoded422)
    Public Shared Encoded423 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text423 As String = Decrypt(Encoded423)
    Public Shared Encoded424 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text424 As String = Decrypt(Encoded424)
    Public Shared Encoded425 As String = "Ur/uxNXf6tSG2EVqfxkmmQ=="
    Public Shared Text425 As String = Decrypt(Encoded425)
    ''' <summary>
    ''' Encoded514 repeats this text.
    ''' </summary>
    Public Shared Encoded426 As String = "Ep0wZnSICY11xPsY1wmtjg=="
    Public Shared Text426 As String = Decrypt(Encoded426)
    Public Shared Encoded427 As String = "RsOhSnZi/r10ecnsTyzS4qFzdbT4jQ6p25gqz2Kl+Nsv5gdUjYSoYKIYB7eKbaSXxYX7vcFiLjA0kvpSjcZZpeb67Bxp+7MU"
    Public Shared Text427 As String = Decrypt(Encoded427)
    Public Shared Encoded428 As String = "RsOhSnZi/r10ecnsTyzS4sfW+xmORUJJG4GtufFpeAaYUHu3X1MpmocrOrE8/X+R"
    Public Shared Text428 As String = Decrypt(Encoded428)
    ''' <summary>
    ''' Encoded429 to Encoded431 are equal, and Encoded627 and Encoded628 hold the same text.
    ''' </summary>
    Public Shared Encoded429 As String = "cbnG9Gjhy4TLwnR7BXzJuw=="
    Public Shared Text429 As String = Decrypt(Encoded429)
    Public Shared Encoded430 As String = "cbnG9Gjhy4TLwnR7BXzJuw=="
    Public Shared Text430 As String = Decrypt(Encoded430)
    Public Shared Encoded431 As String = "cbnG9Gjhy4TLwnR7BXzJuw=="
    Public Shared Text431 As String = Decrypt(Encoded431)
    Public Shared Encoded432 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvmhdxUQn4LecTtWqTU6rZodNESEiCnb7Cf/wLHAZG3N7mdvU/SGtMFCjZnkrfdEye/rGN5wtynMX/8XyPb8+HzjCulhARxZxURuVblqo9bBuQ=="
    Public Shared Text432 As String = Decrypt(Encoded432)
    ''' <summary>
    ''' This text recurs at Encoded436, 453, 458, 630, 631 and 633.
    ''' </summary>
    Public Shared Encoded433 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text433 As String = Decrypt(Encoded433)
    ''' <summary>
    ''' Encoded437 repeats this text.
    ''' </summary>
    Public Shared Encoded434 As String = "9wC5+LUkLBPxlPBrLalzDgYARjP739DcvgrC09z8rW4="
    Public Shared Text434 As String = Decrypt(Encoded434)
    Public Shared Encoded435 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvmhdxUQn4LecTtWqTU6rZodNESEiCnb7CdxFAPxgZ3L6qsqkRxtxanz+c9JXViqQ9AzfUukNFPVxg=="
    Public Shared Text435 As String = Decrypt(Encoded435)
    Public Shared Encoded436 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text436 As String = Decrypt(Encoded436)
    Public Shared Encoded437 As String = "9wC5+LUkLBPxlPBrLalzDgYARjP739DcvgrC09z8rW4="
    Public Shared Text437 As String = Decrypt(Encoded437)
    Public Shared Encoded438 As String = "rQqEz/YqQkYH+tEksHB0/9FD60zdCq84R6mhrmYFUSo="
    Public Shared Text438 As String = Decrypt(Encoded438)
    Public Shared Encoded439 As String = "rQqEz/YqQkZgEKdmuyiinHJ4G9PpKha5LehMHKZgc4I="
    Public Shared Text439 As String = Decrypt(Encoded439)
    Public Shared Encoded440 As String = "cErvV4JS5c8="
    Public Shared Text440 As String = Decrypt(Encoded440)
    ''' <summary>
    ''' Encoded441 to Encoded448 form a run of eight that Encoded552 to Encoded559 repeat entry for
    ''' entry.
    ''' </summary>
    Public Shared Encoded441 As String = "eE7MOBYsQQ81bnuQ+cO47srydXOZwz3h5/ZW2Xy2tnu3cJP1j0IG8w=="
    Public Shared Text441 As String = Decrypt(Encoded441)
    Public Shared Encoded442 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text442 As String = Decrypt(Encoded442)
    Public Shared Encoded443 As String = "7273zobcGNdzsL+wbGB8kCBFbeYDUXDs"
    Public Shared Text443 As String = Decrypt(Encoded443)
    Public Shared Encoded444 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text444 As String = Decrypt(Encoded444)
    Public Shared Encoded445 As String = "7273zobcGNdzsL+wbGB8kCBFbeYDUXDs"
    Public Shared Text445 As String = Decrypt(Encoded445)
    Public Shared Encoded446 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text446 As String = Decrypt(Encoded446)
    Public Shared Encoded447 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text447 As String = Decrypt(Encoded447)
    Public Shared Encoded448 As String = "eE7MOBYsQQ81bnuQ+cO47srydXOZwz3h5/ZW2Xy2tnu3cJP1j0IG8w=="
    Public Shared Text448 As String = Decrypt(Encoded448)
    Public Shared Encoded449 As String = "PxVXF2zIFrX+MzSjcKrEiZDE+BalRmnS"
    Public Shared Text449 As String = Decrypt(Encoded449)
    Public Shared Encoded450 As String = "PxVXF2zIFrX+MzSjcKrEiZDE+BalRmnS"
    Public Shared Text450 As String = Decrypt(Encoded450)
    Public Shared Encoded451 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text451 As String = Decrypt(Encoded451)
    Public Shared Encoded452 As String = "bYKmb4CisMCTE4oDlEllgP0tPQ0DQVGYIYYgTcHKprZR2jByVePYTWPPK1DzKhEa"
    Public Shared Text452 As String = Decrypt(Encoded452)
    Public Shared Encoded453 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text453 As String = Decrypt(Encoded453)
    Public Shared Encoded454 As String = "z7Tv4dDAPx4="
    Public Shared Text454 As String = Decrypt(Encoded454)
    Public Shared Encoded455 As String = "z7Tv4dDAPx4="
    Public Shared Text455 As String = Decrypt(Encoded455)
    Public Shared Encoded456 As String = "+N/04kTKnR5ju4veZeTt3CWMFqbobNenCwAY+3HB3Nv8iGLvh0fFylnk/WB1XcrjXRu4ptmttzI="
    Public Shared Text456 As String = Decrypt(Encoded456)
    Public Shared Encoded457 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text457 As String = Decrypt(Encoded457)
    Public Shared Encoded458 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text458 As String = Decrypt(Encoded458)
    Public Shared Encoded459 As String = "RsOhSnZi/r10ecnsTyzS4qFzdbT4jQ6p25gqz2Kl+Nsv5gdUjYSoYAljm/rXfqRDgRk7cBWi5U1i8DNldbwWVTOh7kc9+IThUuCbP7iZXBsgYjuPLkbZzKTcepQhsl4ueLS5AYyPbCKzLuq2B8SclWoM5PQNgX8BKu6rAYfyF2QaBPuLUsePbg=="
    Public Shared Text459 As String = Decrypt(Encoded459)
    Public Shared Encoded460 As String = "RsOhSnZi/r10ecnsTyzS4hroBxdbPpUWgaRKAEGAmSRLsRU7frFVCW3ds+f6WQBXvymy2pTMggN5evahWb2f10w/6QcUvakJxiFdq3+enQxQ+1vY2iSeLYxS4ShewXm0uGvsjj3C6DzAYbz761LfzQ=="
    Public Shared Text460 As String = Decrypt(Encoded460)
    Public Shared Encoded461 As String = "Jk7ymEQftwE="
    Public Shared Text461 As String = Decrypt(Encoded461)
    Public Shared Encoded462 As String = "8P4qse79aaU="
    Public Shared Text462 As String = Decrypt(Encoded462)
    Public Shared Encoded463 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvmhdxUQn4LecTtWqTU6rZodNESEiCnb7Cf/wLHAZG3N7mdvU/SGtMFCjZnkrfdEye+oy76yQdr1stdWUEGGS8P5TEWEjhd9bOS/cuos2seE3d74/tDIb1O39TXkwSmq878MP0ryL7DF8dlznsj8nDhSKrJlkfkKgE+BvKuZNvmRQUO/DeMOzmk4"
    Public Shared Text463 As String = Decrypt(Encoded463)
    Public Shared Encoded464 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvmhdxUQn4LecTtWqTU6rZodNESEiCnb7CeiCJPeh+uj49qf1y4OPpanKuJIcJtbBTgXpnkhyMbrfR4avcSQkaFsGr/LWOfqS/W+SFcyDau5B3R6FgT8eSzBuCqXVmbbDnmB7JdZSDwqNzzepmB5DWh/"
    Public Shared Text464 As String = Decrypt(Encoded464)
    Public Shared Encoded465 As String = "qYQAsInwmJTI2PnxH+OllcOljamP9i57U93b8rDRdCU="
    Public Shared Text465 As String = Decrypt(Encoded465)
    Public Shared Encoded466 As String = "cErvV4JS5c8="
    Public Shared Text466 As String = Decrypt(Encoded466)
    Public Shared Encoded467 As String = "sY/YJ4IKIoFfFeaBcfQIDA=="
    Public Shared Text467 As String = Decrypt(Encoded467)
    Public Shared Encoded468 As String = "sY/YJ4IKIoFfFeaBcfQIDA=="
    Public Shared Text468 As String = Decrypt(Encoded468)
    Public Shared Encoded469 As String = "Lhe/AgFjFAMJkG9+nzjt+Xly+NysSHwY1uDIU/m4QURCJYWS/YSOqf/GmLJwEMjO"
    Public Shared Text469 As String = Decrypt(Encoded469)
    Public Shared Encoded470 As String = "19y5/T3/M9DxG4ULwoPt6swLeitfZjQssI7OJrQvPDvtXx3UP/NVJ7Njtrs3YqtNd3bU/E7HfB0="
    Public Shared Text470 As String = Decrypt(Encoded470)
    Public Shared Encoded471 As String = "h5TZBdilLDbkESa+44HrpIL3G4RQFUKC"
    Public Shared Text471 As String = Decrypt(Encoded471)
    Public Shared Encoded472 As String = "9nQWcQbTSQQSKjN3b3brJUMOmuhIsq1eBszovtVMucY="
    Public Shared Text472 As String = Decrypt(Encoded472)
    Public Shared Encoded473 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text473 As String = Decrypt(Encoded473)
    Public Shared Encoded474 As String = "glDvjnVGNYTuBe9Un80VH19AdB+9BAq2RI1N9fCY2CM="
    Public Shared Text474 As String = Decrypt(Encoded474)
    ''' <summary>
    ''' Encoded484, Encoded544 and Encoded653 repeat this text.
    ''' </summary>
    Public Shared Encoded475 As String = "OzdriWoA9RL5Ep1p5JEUkA=="
    Public Shared Text475 As String = Decrypt(Encoded475)
    Public Shared Encoded476 As String = "bYKmb4CisMDI6gC5HM8Vk6JGDYXOP5cmvGuYDAH3rpI5y2i7DQOKquvBqixVdSxS/ksS0zyfHKfTD/+JogKYg7rOCDoJu2MlrlwP1bXDWdiclp5JRgSwC5kXF4QLTJNF1WBbhxpsIB+bA8VYJP4xG8GdMaH/ACyVfrkJI0fm73A="
    Public Shared Text476 As String = Decrypt(Encoded476)
    Public Shared Encoded477 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text477 As String = Decrypt(Encoded477)
    Public Shared Encoded478 As String = "bPCSKUb7Yw8="
    Public Shared Text478 As String = Decrypt(Encoded478)
    Public Shared Encoded479 As String = "RsOhSnZi/r10ecnsTyzS4qFzdbT4jQ6p25gqz2Kl+Nsv5gdUjYSoYAljm/rXfqRDgRk7cBWi5U1i8DNldbwWVTOh7kc9+IThUuCbP7iZXBsgYjuPLkbZzKTcepQhsl4ueLS5AYyPbCK/nG+R14cNydgyrZ28vVr3cvJIMgDFQE1XwS8JBJwceA=="
    Public Shared Text479 As String = Decrypt(Encoded479)
    Public Shared Encoded480 As String = "RsOhSnZi/r10ecnsTyzS4hroBxdbPpUWgaRKAEGAmSRLsRU7frFVCW3ds+f6WQBXvymy2pTMggN5evahWb2f10w/6QcUvakJxiFdq3+enQxuFHM3EsEuvDOkUwF6IsYoV4FOHslUnYcBAO6Unnw+cA=="
    Public Shared Text480 As String = Decrypt(Encoded480)
    ''' <summary>
    ''' This 40-byte text is stored at Encoded481, 482, 486, 550, 567, 569, 570, 575, 576, 582, 584,
    ''' 585, 590, 591, 597, 599, 600, 605 and 606.
    ''' </summary>
    Public Shared Encoded481 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text481 As String = Decrypt(Encoded481)
    Public Shared Encoded482 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text482 As String = Decrypt(Encoded482)
    Public Shared Encoded483 As String = "pS5Vrr0nTfz204878ALX3w=="
    Public Shared Text483 As String = Decrypt(Encoded483)
    Public Shared Encoded484 As String = "OzdriWoA9RL5Ep1p5JEUkA=="
    Public Shared Text484 As String = Decrypt(Encoded484)
    Public Shared Encoded485 As String = "bYKmb4CisMBpGwVn/kkzBch2x8ybxubwPH7VcvQIDVuqY9qsoDdpZYDqrgb9Dr3hgKzV37v/Y6PZMpEskAk6I5RfeMzDwOxS+51EiWZNuFdtM3GJNwKiYinkrik+WQmNEXPdJiHavd0="
    Public Shared Text485 As String = Decrypt(Encoded485)
    Public Shared Encoded486 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text486 As String = Decrypt(Encoded486)
    Public Shared Encoded487 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text487 As String = Decrypt(Encoded487)
    Public Shared Encoded488 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text488 As String = Decrypt(Encoded488)
    Public Shared Encoded489 As String = "H4aGcJl9+7TlSwxJxrV54FAfqK8uzjIvzHbvCxJFf68="
    Public Shared Text489 As String = Decrypt(Encoded489)
    Public Shared Encoded490 As String = "H4aGcJl9+7TlSwxJxrV54FAfqK8uzjIvzHbvCxJFf68="
    Public Shared Text490 As String = Decrypt(Encoded490)
    ''' <summary>
    ''' Encoded491 to Encoded494 are repeated, in the same order, by Encoded495 to Encoded498.
    ''' </summary>
    Public Shared Encoded491 As String = "bYKmb4CisMCYvUpR6x8/Bf9Py3F8w2982OLBmwS+iOwtLlfwRtjMQHJJqq1+xdMDMz4/+oQTHOo="
    Public Shared Text491 As String = Decrypt(Encoded491)
    Public Shared Encoded492 As String = "+tJV8RbFEv5iRFr+9ZPi+vG0ENS6pGuvowZd7w2Hl+2qqdxZTvh1Icy9qZaog4Jyc52zcASym9E="
    Public Shared Text492 As String = Decrypt(Encoded492)
    Public Shared Encoded493 As String = "+tJV8RbFEv5iRFr+9ZPi+vG0ENS6pGuvMVPrx3ViYB22HhrKLsbMy3kK0B0fvOs3"
    Public Shared Text493 As String = Decrypt(Encoded493)
    Public Shared Encoded494 As String = "A3LetZoPR/h0k8ClFy21muEVXtgURfDr3AvYMs20bZCYC5Ubc6u3lscTQ2oA+oiIzSpzL+2yElRoUlAZ5s4um/uFf3yF9XxTQmYztnrR2+g0Bvm1ITdQ6OlpoBbjNjqD1BRNf3EVU7pxTSUweT2SvCBJPUfrmxH+"
    Public Shared Text494 As String = Decrypt(Encoded494)
    Public Shared Encoded495 As String = "bYKmb4CisMCYvUpR6x8/Bf9Py3F8w2982OLBmwS+iOwtLlfwRtjMQHJJqq1+xdMDMz4/+oQTHOo="
    Public Shared Text495 As String = Decrypt(Encoded495)
    Public Shared Encoded496 As String = "+tJV8RbFEv5iRFr+9ZPi+vG0ENS6pGuvowZd7w2Hl+2qqdxZTvh1Icy9qZaog4Jyc52zcASym9E="
    Public Shared Text496 As String = Decrypt(Encoded496)
    Public Shared Encoded497 As String = "+tJV8RbFEv5iRFr+9ZPi+vG0ENS6pGuvMVPrx3ViYB22HhrKLsbMy3kK0B0fvOs3"
    Public Shared Text497 As String = Decrypt(Encoded497)
    Public Shared Encoded498 As String = "A3LetZoPR/h0k8ClFy21muEVXtgURfDr3AvYMs20bZCYC5Ubc6u3lscTQ2oA+oiIzSpzL+2yElRoUlAZ5s4um/uFf3yF9XxTQmYztnrR2+g0Bvm1ITdQ6OlpoBbjNjqD1BRNf3EVU7pxTSUweT2SvCBJPUfrmxH+"
    Public Shared Text498 As String = Decrypt(Encoded498)
    Public Shared Encoded499 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text499 As String = Decrypt(Encoded499)
    Public Shared Encoded500 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text500 As String = Decrypt(Encoded500)
    Public Shared Encoded501 As String = "bYKmb4CisMCYvUpR6x8/Bf9Py3F8w2982OLBmwS+iOwtLlfwRtjMQHJJqq1+xdMDx4NQ+eFTh27xfY/tJ5wFwiL2rYaNgJnC/F8M4UcygiS6xDGpakY6yu3slHQTsDbXufprgfIz/4A="
    Public Shared Text501 As String = Decrypt(Encoded501)
    Public Shared Encoded502 As String = "HC4je2YxXUJd0+4WfBtUNgjq54XNJBrLjCqlggHIfS5sUX0Yorq/I/D52IRJDYo4"
    Public Shared Text502 As String = Decrypt(Encoded502)
    Public Shared Encoded503 As String = "1x3qLN/o7QXGyhaAmcquTT0/2AWRi2ex0R4DOwfIE6DYxv0DqjdaWoHBwGABq4kDsqKlHIFHFwAobUq8CS/VKxqVzLjf+CsRZn0tXWNz41Yc5N8vkYvjfQ=="
    Public Shared Text503 As String = Decrypt(Encoded503)
    Public Shared Encoded504 As String = "A7phXTV/0gC01ZYcC6yPcA=="
    Public Shared Text504 As String = Decrypt(Encoded504)
    Public Shared Encoded505 As String = "X3YUq2kwob/C83U+oJTD9A=="
    Public Shared Text505 As String = Decrypt(Encoded505)
    ''' <summary>
    ''' Entries Encoded515 to Encoded522 use only texts that also appear in Encoded506 to
    ''' Encoded513. Their order differs, and the text of Encoded509 appears twice in a row, at 518
    ''' and 519.
    ''' </summary>
    Public Shared Encoded506 As String = "y5qvVhEjsv++f06CLaPUFEGV2Lp7bU5R"
    Public Shared Text506 As String = Decrypt(Encoded506)
    Public Shared Encoded507 As String = "4XA6TXhYHkO70J8lh1/vfpPQeEySe3gp"
    Public Shared Text507 As String = Decrypt(Encoded507)
    Public Shared Encoded508 As String = "MxMPAa4f5pQ9i58DDCAHew=="
    Public Shared Text508 As String = Decrypt(Encoded508)
    Public Shared Encoded509 As String = "Oy++6UUxaDGvkHzSR1FT6w=="
    Public Shared Text509 As String = Decrypt(Encoded509)
    Public Shared Encoded510 As String = "RQ0ZPit4NOphm0dwSD8HoA=="
    Public Shared Text510 As String = Decrypt(Encoded510)
    Public Shared Encoded511 As String = "KZFRSBh7pIL7SPEHtV6rr848lhGQDaka"
    Public Shared Text511 As String = Decrypt(Encoded511)
    Public Shared Encoded512 As String = "Oy++6UUxaDGvkHzSR1FT6w=="
    Public Shared Text512 As String = Decrypt(Encoded512)
    Public Shared Encoded513 As String = "32JP3jpaU4NGgLFk6vtqyg=="
    Public Shared Text513 As String = Decrypt(Encoded513)
    Public Shared Encoded514 As String = "Ep0wZnSICY11xPsY1wmtjg=="
    Public Shared Text514 As String = Decrypt(Encoded514)
    Public Shared Encoded515 As String = "y5qvVhEjsv++f06CLaPUFEGV2Lp7bU5R"
    Public Shared Text515 As String = Decrypt(Encoded515)
    Public Shared Encoded516 As String = "4XA6TXhYHkO70J8lh1/vfpPQeEySe3gp"
    Public Shared Text516 As String = Decrypt(Encoded516)
    Public Shared Encoded517 As String = "MxMPAa4f5pQ9i58DDCAHew=="
    Public Shared Text517 As String = Decrypt(Encoded517)
    Public Shared Encoded518 As String = "Oy++6UUxaDGvkHzSR1FT6w=="
    Public Shared Text518 As String = Decrypt(Encoded518)
    Public Shared Encoded519 As String = "Oy++6UUxaDGvkHzSR1FT6w=="
    Public Shared Text519 As String = Decrypt(Encoded519)
    Public Shared Encoded520 As String = "RQ0ZPit4NOphm0dwSD8HoA=="
    Public Shared Text520 As String = Decrypt(Encoded520)
    Public Shared Encoded521 As String = "KZFRSBh7pIL7SPEHtV6rr848lhGQDaka"
    Public Shared Text521 As String = Decrypt(Encoded521)
    Public Shared Encoded522 As String = "32JP3jpaU4NGgLFk6vtqyg=="
    Public Shared Text522 As String = Decrypt(Encoded522)
    Public Shared Encoded523 As String = "JYgcak5fLF01NFZYnvy26g=="
    Public Shared Text523 As String = Decrypt(Encoded523)
    ''' <summary>
    ''' Encoded524 to Encoded526 are three equal entries.
    ''' </summary>
    Public Shared Encoded524 As String = "CiSU40BNwtNbgoK2w+9CjZMfRi6z4jsMqblt1prHCJUuAmrUnAxL1A=="
    Public Shared Text524 As String = Decrypt(Encoded524)
    Public Shared Encoded525 As String = "CiSU40BNwtNbgoK2w+9CjZMfRi6z4jsMqblt1prHCJUuAmrUnAxL1A=="
    Public Shared Text525 As String = Decrypt(Encoded525)
    Public Shared Encoded526 As String = "CiSU40BNwtNbgoK2w+9CjZMfRi6z4jsMqblt1prHCJUuAmrUnAxL1A=="
    Public Shared Text526 As String = Decrypt(Encoded526)
    Public Shared Encoded527 As String = "bPCSKUb7Yw8="
    Public Shared Text527 As String = Decrypt(Encoded527)
    Public Shared Encoded528 As String = "pS5Vrr0nTfyO4VpE25JzWMPlsbNUct2HjV/cNa4aAUMuw4C672o0ZQ=="
    Public Shared Text528 As String = Decrypt(Encoded528)
    Public Shared Encoded529 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaKjk4ZTmUDspiRBRDvZmvyQxB0xA+0BoqHVssOyrBqeYJOPJwM8BLWcdV2EGDVDkq1"
    Public Shared Text529 As String = Decrypt(Encoded529)
    ''' <summary>
    ''' The text of this entry is usually followed by the 16-byte text first seen at Encoded74. The
    ''' pairs are 487 and 488, 530 and 531, 546 and 547, 562 and 563, 573 and 574, 579 and 580, 588
    ''' and 589, 594 and 595, 603 and 604, 609 and 610, and 625 and 626.
    ''' </summary>
    Public Shared Encoded530 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text530 As String = Decrypt(Encoded530)
    Public Shared Encoded531 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text531 As String = Decrypt(Encoded531)
    ''' <summary>
    ''' Encoded565 repeats this long text.
    ''' </summary>
    Public Shared Encoded532 As String = "CiSU40BNwtNhzJF2iwZqM/usSYCkMev6vu8vp6TyP0/DeqZQhyscWK5SbHVgRIrUuwIRs4SmP+ES2N+8QancFs7je/WBluSPsQjNFoGSQxrPeV4JIisCeHqM+EShpydT8ndl3EkkGokSkwL01v0STnkjsox1FSYYBedcuOJ5d5NtLyKpTO4LXutCzwf7ruy+4bI0dPtPhHVya8/DjX09xprIRkYA4L19"
    Public Shared Text532 As String = Decrypt(Encoded532)
    Public Shared Encoded533 As String = "oIcLuwW8s8eAXgG7iDSgnA=="
    Public Shared Text533 As String = Decrypt(Encoded533)
    Public Shared Encoded534 As String = "zvEYUTwkL/CotHCuZsW7Xw=="
    Public Shared Text534 As String = Decrypt(Encoded534)
    Public Shared Encoded535 As String = "RJInqfrCMZxMePjlccfmfcMkez2Qlou8hVbHzW7FDLg="
    Public Shared Text535 As String = Decrypt(Encoded535)
    Public Shared Encoded536 As String = "0WlG4Brv2hhgq9WcSxgQhHgGeqdsOCIVRM3RpIHEDp4="
    Public Shared Text536 As String = Decrypt(Encoded536)
    Public Shared Encoded537 As String = "6JsOq37Hr0ousyKjzjaax8EPE5SdBmQU"
    Public Shared Text537 As String = Decrypt(Encoded537)
    Public Shared Encoded538 As String = "bPCSKUb7Yw8="
    Public Shared Text538 As String = Decrypt(Encoded538)
    Public Shared Encoded539 As String = "bPCSKUb7Yw8="
    Public Shared Text539 As String = Decrypt(Encoded539)
    Public Shared Encoded540 As String = "bPCSKUb7Yw8="
    Public Shared Text540 As String = Decrypt(Encoded540)
    Public Shared Encoded541 As String = "bPCSKUb7Yw8="
    Public Shared Text541 As String = Decrypt(Encoded541)
    Public Shared Encoded542 As String = "yW3YFmRo9J9z91DBehsYwQ=="
    Public Shared Text542 As String = Decrypt(Encoded542)
    Public Shared Encoded543 As String = "bPCSKUb7Yw8="
    Public Shared Text543 As String = Decrypt(Encoded543)
    Public Shared Encoded544 As String = "OzdriWoA9RL5Ep1p5JEUkA=="
    Public Shared Text544 As String = Decrypt(Encoded544)
    Public Shared Encoded545 As String = "+N/04kTKnR5ju4veZeTt3O+fttOM/fTOz4Gwt86tg31V6RgCoT2TSDph8XMs7mVzkI3AOrLug4slBvi7jBbfrg=="
    Public Shared Text545 As String = Decrypt(Encoded545)
    Public Shared Encoded546 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text546 As String = Decrypt(Encoded546)
    Public Shared Encoded547 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text547 As String = Decrypt(Encoded547)
    ''' <summary>
    ''' Encoded549 equals Encoded548.
    ''' </summary>
    Public Shared Encoded548 As String = "RsOhSnZi/r10ecnsTyzS4hroBxdbPpUWgaRKAEGAmSRLsRU7frFVCW3ds+f6WQBXvymy2pTMggN5evahWb2f10w/6QcUvakJxiFdq3+enQw/8L62IC5xPdLxmC08Xw/7Ii1s1UmOoXG+QlIqkGdkZw=="
    Public Shared Text548 As String = Decrypt(Encoded548)
    Public Shared Encoded549 As String = "RsOhSnZi/r10ecnsTyzS4hroBxdbPpUWgaRKAEGAmSRLsRU7frFVCW3ds+f6WQBXvymy2pTMggN5evahWb2f10w/6QcUvakJxiFdq3+enQw/8L62IC5xPdLxmC08Xw/7Ii1s1UmOoXG+QlIqkGdkZw=="
    Public Shared Text549 As String = Decrypt(Encoded549)
    Public Shared Encoded550 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text550 As String = Decrypt(Encoded550)
    Public Shared Encoded551 As String = "cErvV4JS5c8="
    Public Shared Text551 As String = Decrypt(Encoded551)
    Public Shared Encoded552 As String = "eE7MOBYsQQ81bnuQ+cO47srydXOZwz3h5/ZW2Xy2tnu3cJP1j0IG8w=="
    Public Shared Text552 As String = Decrypt(Encoded552)
    Public Shared Encoded553 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text553 As String = Decrypt(Encoded553)
    Public Shared Encoded554 As String = "7273zobcGNdzsL+wbGB8kCBFbeYDUXDs"
    Public Shared Text554 As String = Decrypt(Encoded554)
    Public Shared Encoded555 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text555 As String = Decrypt(Encoded555)
    Public Shared Encoded556 As String = "7273zobcGNdzsL+wbGB8kCBFbeYDUXDs"
    Public Shared Text556 As String = Decrypt(Encoded556)
    Public Shared Encoded557 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text557 As String = Decrypt(Encoded557)
    Public Shared Encoded558 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text558 As String = Decrypt(Encoded558)
    Public Shared Encoded559 As String = "eE7MOBYsQQ81bnuQ+cO47srydXOZwz3h5/ZW2Xy2tnu3cJP1j0IG8w=="
    Public Shared Text559 As String = Decrypt(Encoded559)
    Public Shared Encoded560 As String = "bPCSKUb7Yw8="
    Public Shared Text560 As String = Decrypt(Encoded560)
    Public Shared Encoded561 As String = "Pmci3oDY/Fcg2ThglVhmQ35QF75FDsVEBBagnA9asWCAaouvF/08fL9RV2FO8Pia/lNVD1IinTM="
    Public Shared Text561 As String = Decrypt(Encoded561)
    Public Shared Encoded562 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text562 As String = Decrypt(Encoded562)
    Public Shared Encoded563 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text563 As String = Decrypt(Encoded563)
    Public Shared Encoded564 As String = "RsOhSnZi/r10ecnsTyzS4hroBxdbPpUWgaRKAEGAmSRLsRU7frFVCW3ds+f6WQBXezg5SPBX/WHTNxLZzyGKKiRNKabkc139e1eTwVYYf8K+ZP5NlVHNZ4OUxRsIgG/MGXUaZAvy98Q="
    Public Shared Text564 As String = Decrypt(Encoded564)
    Public Shared Encoded565 As String = "CiSU40BNwtNhzJF2iwZqM/usSYCkMev6vu8vp6TyP0/DeqZQhyscWK5SbHVgRIrUuwIRs4SmP+ES2N+8QancFs7je/WBluSPsQjNFoGSQxrPeV4JIisCeHqM+EShpydT8ndl3EkkGokSkwL01v0STnkjsox1FSYYBedcuOJ5d5NtLyKpTO4LXutCzwf7ruy+4bI0dPtPhHVya8/DjX09xprIRkYA4L19"
    Public Shared Text565 As String = Decrypt(Encoded565)
    Public Shared Encoded566 As String = "dY2EkBgKkd6DVVL5uEKTDw=="
    Public Shared Text566 As String = Decrypt(Encoded566)
    Public Shared Encoded567 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text567 As String = Decrypt(Encoded567)
    Public Shared Encoded568 As String = "bPCSKUb7Yw8="
    Public Shared Text568 As String = Decrypt(Encoded568)
    Public Shared Encoded569 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text569 As String = Decrypt(Encoded569)
    Public Shared Encoded570 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text570 As String = Decrypt(Encoded570)
    ''' <summary>
    ''' Encoded577 repeats this text.
    ''' </summary>
    Public Shared Encoded571 As String = "dY2EkBgKkd5ZqXejIdNzjQ=="
    Public Shared Text571 As String = Decrypt(Encoded571)
    Public Shared Encoded572 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaKS3t+aKTCBaaLu0c9GhFK5ya+yKZP3JJBmuZ36rDi4dwN4zRG/xPumcUNBKniZIo7"
    Public Shared Text572 As String = Decrypt(Encoded572)
    Public Shared Encoded573 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text573 As String = Decrypt(Encoded573)
    Public Shared Encoded574 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text574 As String = Decrypt(Encoded574)
    Public Shared Encoded575 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text575 As String = Decrypt(Encoded575)
    Public Shared Encoded576 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text576 As String = Decrypt(Encoded576)
    Public Shared Encoded577 As String = "dY2EkBgKkd5ZqXejIdNzjQ=="
    Public Shared Text577 As String = Decrypt(Encoded577)
    Public Shared Encoded578 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaK1exwoZ4sk97bKkFfZVxquXFhZjtI6sVHM8DM+jR5Se2Ie55I6uPwUw=="
    Public Shared Text578 As String = Decrypt(Encoded578)
    Public Shared Encoded579 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text579 As String = Decrypt(Encoded579)
    Public Shared Encoded580 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text580 As String = Decrypt(Encoded580)
    Public Shared Encoded581 As String = "vq/7MWc1SEF8KFftQZxDj7uhA2ZgyXSLh5Ffs6Ny+ZmqH89pAC1v+cHOfv981iSofjDzVrjMThZTwGTJaCiu9Q=="
    Public Shared Text581 As String = Decrypt(Encoded581)
    Public Shared Encoded582 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text582 As String = Decrypt(Encoded582)
    Public Shared Encoded583 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text583 As String = Decrypt(Encoded583)
    Public Shared Encoded584 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text584 As String = Decrypt(Encoded584)
    Public Shared Encoded585 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text585 As String = Decrypt(Encoded585)
    ''' <summary>
    ''' Encoded592, Encoded601 and Encoded607 repeat this text.
    ''' </summary>
    Public Shared Encoded586 As String = "IgffShT1Rc8vt42u+GTYbFm5gQgKkyjkcO7QJrZ5ZaE="
    Public Shared Text586 As String = Decrypt(Encoded586)
    ''' <summary>
    ''' Encoded602 repeats this text exactly.
    ''' </summary>
    Public Shared Encoded587 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaKS3t+aKTCBaaLu0c9GhFK5ya+yKZP3JJBfmrrTrqfOQ6kT40M94xNTQWdBAyr3IkDlem9HTPe0Ng="
    Public Shared Text587 As String = Decrypt(Encoded587)
    Public Shared Encoded588 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text588 As String = Decrypt(Encoded588)
    Public Shared Encoded589 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text589 As String = Decrypt(Encoded589)
    Public Shared Encoded590 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text590 As String = Decrypt(Encoded590)
    Public Shared Encoded591 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text591 As String = Decrypt(Encoded591)
    Public Shared Encoded592 As String = "IgffShT1Rc8vt42u+GTYbFm5gQgKkyjkcO7QJrZ5ZaE="
    Public Shared Text592 As String = Decrypt(Encoded592)
    ''' <summary>
    ''' Encoded608 repeats this text exactly.
    ''' </summary>
    Public Shared Encoded593 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaK1exwoZ4sk97bKkFfZVxquXFhZjtI6sVHrvc5yGd1L5E82jgveKyD82KTpYEbD/FuKXMEN/HwCno="
    Public Shared Text593 As String = Decrypt(Encoded593)
    Public Shared Encoded594 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text594 As String = Decrypt(Encoded594)
    Public Shared Encoded595 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text595 As String = Decrypt(Encoded595)
    Public Shared Encoded596 As String = "vq/7MWc1SEF8KFftQZxDj7uhA2ZgyXSLh5Ffs6Ny+ZmqH89pAC1v+cHOfv981iSofjDzVrjMThZ/WnMYojPfpCe/7ir9j7fnOAbCBLXYMx8="
    Public Shared Text596 As String = Decrypt(Encoded596)
    Public Shared Encoded597 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text597 As String = Decrypt(Encoded597)
    Public Shared Encoded598 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text598 As String = Decrypt(Encoded598)
    Public Shared Encoded599 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text599 As String = Decrypt(Encoded599)
    Public Shared Encoded600 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text600 As String = Decrypt(Encoded600)
    Public Shared Encoded601 As String = "IgffShT1Rc8vt42u+GTYbFm5gQgKkyjkcO7QJrZ5ZaE="
    Public Shared Text601 As String = Decrypt(Encoded601)
    Public Shared Encoded602 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaKS3t+aKTCBaaLu0c9GhFK5ya+yKZP3JJBfmrrTrqfOQ6kT40M94xNTQWdBAyr3IkDlem9HTPe0Ng="
    Public Shared Text602 As String = Decrypt(Encoded602)
    Public Shared Encoded603 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text603 As String = Decrypt(Encoded603)
    Public Shared Encoded604 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text604 As String = Decrypt(Encoded604)
    Public Shared Encoded605 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text605 As String = Decrypt(Encoded605)
    Public Shared Encoded606 As String = "CiSU40BNwtO1yq0Q9+sxVyfGaBfYMDIoyMbpqY5BKvke4rkUrazzNw=="
    Public Shared Text606 As String = Decrypt(Encoded606)
    Public Shared Encoded607 As String = "IgffShT1Rc8vt42u+GTYbFm5gQgKkyjkcO7QJrZ5ZaE="
    Public Shared Text607 As String = Decrypt(Encoded607)
    Public Shared Encoded608 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaK1exwoZ4sk97bKkFfZVxquXFhZjtI6sVHrvc5yGd1L5E82jgveKyD82KTpYEbD/FuKXMEN/HwCno="
    Public Shared Text608 As String = Decrypt(Encoded608)
    Public Shared Encoded609 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text609 As String = Decrypt(Encoded609)
    Public Shared Encoded610 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text610 As String = Decrypt(Encoded610)
    Public Shared Encoded611 As String = "CiSU40BNwtPOJEaJx09HMV7ZNopRlG7S"
    Public Shared Text611 As String = Decrypt(Encoded611)
    Public Shared Encoded612 As String = "rwSQI8OWLto="
    Public Shared Text612 As String = Decrypt(Encoded612)
    Public Shared Encoded613 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text613 As String = Decrypt(Encoded613)
    Public Shared Encoded614 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text614 As String = Decrypt(Encoded614)
    Public Shared Encoded615 As String = "eE7MOBYsQQ81bnuQ+cO47g9XHaG3weHF"
    Public Shared Text615 As String = Decrypt(Encoded615)
    Public Shared Encoded616 As String = "3AzJ3EVoARhc9CCRjP4JzwnrJrfyHvrh"
    Public Shared Text616 As String = Decrypt(Encoded616)
    Public Shared Encoded617 As String = "eE7MOBYsQQ81bnuQ+cO47srydXOZwz3h5/ZW2Xy2tnu3cJP1j0IG8w=="
    Public Shared Text617 As String = Decrypt(Encoded617)
    Public Shared Encoded618 As String = "ZnEYVEDB5Ecwzhd65BD9lUT94hTYzotu"
    Public Shared Text618 As String = Decrypt(Encoded618)
    Public Shared Encoded619 As String = "LM+ytWBwl+KpR6yrqMxCMA=="
    Public Shared Text619 As String = Decrypt(Encoded619)
    Public Shared Encoded620 As String = "PxVXF2zIFrX+MzSjcKrEiZDE+BalRmnS"
    Public Shared Text620 As String = Decrypt(Encoded620)
    Public Shared Encoded621 As String = "bPCSKUb7Yw8="
    Public Shared Text621 As String = Decrypt(Encoded621)
    Public Shared Encoded622 As String = "bPCSKUb7Yw8="
    Public Shared Text622 As String = Decrypt(Encoded622)
    ''' <summary>
    ''' This text equals Encoded452.
    ''' </summary>
    Public Shared Encoded623 As String = "bYKmb4CisMCTE4oDlEllgP0tPQ0DQVGYIYYgTcHKprZR2jByVePYTWPPK1DzKhEa"
    Public Shared Text623 As String = Decrypt(Encoded623)
    Public Shared Encoded624 As String = "OzdriWoA9RJsuTMjU+7xnc7VnmvYHaaKS3t+aKTCBaaLu0c9GhFK5ya+yKZP3JJBXHqC7FkvDehIkvuLib/kWLnF9/Sgo4LO"
    Public Shared Text624 As String = Decrypt(Encoded624)
    Public Shared Encoded625 As String = "MmkU5KyXs87tj7N8bOEtPWEnCYheVOCJ"
    Public Shared Text625 As String = Decrypt(Encoded625)
    Public Shared Encoded626 As String = "6JjKPcSrWVqfwtP336RRBA=="
    Public Shared Text626 As String = Decrypt(Encoded626)
    Public Shared Encoded627 As String = "cbnG9Gjhy4TLwnR7BXzJuw=="
    Public Shared Text627 As String = Decrypt(Encoded627)
    Public Shared Encoded628 As String = "cbnG9Gjhy4TLwnR7BXzJuw=="
    Public Shared Text628 As String = Decrypt(Encoded628)
    Public Shared Encoded629 As String = "Oa2b2ZPPiSN1zxrTIMZwXQ=="
    Public Shared Text629 As String = Decrypt(Encoded629)
    Public Shared Encoded630 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text630 As String = Decrypt(Encoded630)
    Public Shared Encoded631 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text631 As String = Decrypt(Encoded631)
    Public Shared Encoded632 As String = "cdLDeMpRr9pjVa/vqGlhIQ=="
    Public Shared Text632 As String = Decrypt(Encoded632)
    Public Shared Encoded633 As String = "fTjX/5lQO8RFLmzGg+WM8A=="
    Public Shared Text633 As String = Decrypt(Encoded633)
    Public Shared Encoded634 As String = "ICqJ/Xx/s5WotX8OHMk1FirtAzC9ei0jQaCXRBVtCaM="
    Public Shared Text634 As String = Decrypt(Encoded634)
    Public Shared Encoded635 As String = "EcjnjPhnSAs1IhyBDtqFv9tsdt1h7PQe"
    Public Shared Text635 As String = Decrypt(Encoded635)
    Public Shared Encoded636 As String = "tROfDINvJcFFCgb++KV8XMxBtDKEOEMD"
    Public Shared Text636 As String = Decrypt(Encoded636)
    Public Shared Encoded637 As String = "yACQdd6AIFHecCN0nC8LLIZElVVJdAMkldw6V8YhxZk="
    Public Shared Text637 As String = Decrypt(Encoded637)
    Public Shared Encoded638 As String = "z7Tv4dDAPx4="
    Public Shared Text638 As String = Decrypt(Encoded638)
    Public Shared Encoded639 As String = "VQSKYziVZqA="
    Public Shared Text639 As String = Decrypt(Encoded639)
    Public Shared Encoded640 As String = "wUNFcMCrqeeeqJPqMPcp0g=="
    Public Shared Text640 As String = Decrypt(Encoded640)
    Public Shared Encoded641 As String = "z7Tv4dDAPx4="
    Public Shared Text641 As String = Decrypt(Encoded641)
    Public Shared Encoded642 As String = "bJ2Wad/NYP3ip2QOmb/O2wUYSstl53AR"
    Public Shared Text642 As String = Decrypt(Encoded642)
    Public Shared Encoded643 As String = "6OqEiKku0MAeItI4VuwltQ=="
    Public Shared Text643 As String = Decrypt(Encoded643)
    Public Shared Encoded644 As String = "uKiDLN5pEEK9GEJaaAvT8A=="
    Public Shared Text644 As String = Decrypt(Encoded644)
    Public Shared Encoded645 As String = "6OqEiKku0MAeItI4VuwltQ=="
    Public Shared Text645 As String = Decrypt(Encoded645)
    Public Shared Encoded646 As String = "k7Hmlyy3Noi0ERU6llnp9A=="
    Public Shared Text646 As String = Decrypt(Encoded646)
    Public Shared Encoded647 As String = "rQqEz/YqQkbXs1KMznwFPLUNuSl+Q7D4a5K/vQhQjnzBl/+0JklEh6snRtazUKsyf6axU9/yIy14x4MdskZ2Qnn7g/rmSNC9ezTfp0Gd8aqpXeCjtvtZy1W/SBG7z3aWLuTQTM5OgmXiMqAfWVbR5Du4ycMzR0s/"
    Public Shared Text647 As String = Decrypt(Encoded647)
    ''' <summary>
    ''' This text equals Encoded388, while Encoded647 on the line above differs from both.
    ''' </summary>
    Public Shared Encoded648 As String = "rQqEz/YqQkbXs1KMznwFPLUNuSl+Q7D4a5K/vQhQjnzBl/+0JklEh6snRtazUKsyf6axU9/yIy14x4MdskZ2Qnn7g/rmSNC9ezTfp0Gd8aqpXeCjtvtZyyz+05LKpK4I"
    Public Shared Text648 As String = Decrypt(Encoded648)
    ''' <summary>
    ''' Encoded650 and Encoded657 repeat this text.
    ''' </summary>
    Public Shared Encoded649 As String = "X61QcXZl+EbkHkLXtbxFEtu4sl8DLiuR+Kq10zZr9OcVugyLIUQ5+Q=="
    Public Shared Text649 As String = Decrypt(Encoded649)
    Public Shared Encoded650 As String = "X61QcXZl+EbkHkLXtbxFEtu4sl8DLiuR+Kq10zZr9OcVugyLIUQ5+Q=="
    Public Shared Text650 As String = Decrypt(Encoded650)
    Public Shared Encoded651 As String = "A3LetZoPR/h0k8ClFy21muEVXtgURfDrFwnsF4cOuNN2yi2Q8C9ARQYVMb8BLD+xx6MpxYis3VmdNvg8FZrzRe0iUJM1+v0NocCTSkpTBHQpNs+aXxYd6AMhk/+td6QP2PoWPJpouPg9EulyY8jjNOeV/GpEdeCxlxpC/RfDbdLHQxv4WU5jSvPy18nBOwAZk9oDb4J19Xr0TG0IhTTqX6ukDIKDad8UzX0pcAb9/G83U0O4Iq9cZi6iwiBs7VO3TvyNMFXxL0/GPtX1/EmDcgnePpTRot9McDnB7/+XQlw="
    Public Shared Text651 As String = Decrypt(Encoded651)
    Public Shared Encoded652 As String = "fC/glNeaOtw="
    Public Shared Text652 As String = Decrypt(Encoded652)
    Public Shared Encoded653 As String = "OzdriWoA9RL5Ep1p5JEUkA=="
    Public Shared Text653 As String = Decrypt(Encoded653)
    Public Shared Encoded654 As String = "f7DLVxjIL3w="
    Public Shared Text654 As String = Decrypt(Encoded654)
    Public Shared Encoded655 As String = "z7Tv4dDAPx4="
    Public Shared Text655 As String = Decrypt(Encoded655)
    Public Shared Encoded656 As String = "1IMk8zh0x/ajijymDDm6axgyKSenMbWmvwEEQ9xHY41xCRVP/x5EqAOMkef15P6I5AeCkrlNymk="
    Public Shared Text656 As String = Decrypt(Encoded656)
    Public Shared Encoded657 As String = "X61QcXZl+EbkHkLXtbxFEtu4sl8DLiuR+Kq10zZr9OcVugyLIUQ5+Q=="
    Public Shared Text657 As String = Decrypt(Encoded657)
    ''' <summary>
    ''' Encoded662 and the earlier Encoded390 hold the same text.
    ''' </summary>
    Public Shared Encoded658 As String = "HZURZF/z5CpGroLUsMcsjfq5YHnPwPYL97k6IkqjdfVteR/O0GZIYw=="
    Public Shared Text658 As String = Decrypt(Encoded658)
    Public Shared Encoded659 As String = "7tYzQH/awnXHww4WEL0+iQAGBl+CEVBZGhlBdvPNSRFCz0CyPHWnopnIHo3FVPqD9tQCaCxtBlIXAI0YB7YWdg=="
    Public Shared Text659 As String = Decrypt(Encoded659)
    Public Shared Encoded660 As String = "jDzsYbqKqH4E3pozpfayxequeaLfMvRE7LHePYKCQPU="
    Public Shared Text660 As String = Decrypt(Encoded660)
    Public Shared Encoded661 As String = "7tYzQH/awnXHww4WEL0+iQAGBl+CEVBZGhlBdvPNSRFCz0CyPHWnopnIHo3FVPqDLajy5QqznF3YeinGEv5Utg=="
    Public Shared Text661 As String = Decrypt(Encoded661)
    Public Shared Encoded662 As String = "HZURZF/z5CpGroLUsMcsjfq5YHnPwPYL97k6IkqjdfVteR/O0GZIYw=="
    Public Shared Text662 As String = Decrypt(Encoded662)
    ''' <summary>
    ''' This text equals Encoded389.
    ''' </summary>
    Public Shared Encoded663 As String = "JeAppiw5wHRAj/iQ6e9D79cz+3s+85t1YOgl0omcX2YD2Qyl7lK+a5jp3ZJjECn4NpxYZ8JPjfSHtjPeahEe1Q=="
    Public Shared Text663 As String = Decrypt(Encoded663)
    Public Shared Encoded664 As String = "eNpVjJCUdMyXGRK53iTGRchCt0h9sIqebvcFSzBwtBI="
    Public Shared Text664 As String = Decrypt(Encoded664)
    Public Shared Encoded665 As String = "jDzsYbqKqH4E3pozpfayxequeaLfMvRE7LHePYKCQPU="
    Public Shared Text665 As String = Decrypt(Encoded665)
    ''' <summary>
    ''' Encoded666 to Encoded675 are ten equal entries, each decrypted on its own at start-up.
    ''' </summary>
    Public Shared Encoded666 As String = "wyEcWs203JM="
    Public Shared Text666 As String = Decrypt(Encoded666)
    Public Shared Encoded667 As String = "wyEcWs203JM="
    Public Shared Text667 As String = Decrypt(Encoded667)
    Public Shared Encoded668 As String = "wyEcWs203JM="
    Public Shared Text668 As String = Decrypt(Encoded668)
    Public Shared Encoded669 As String = "wyEcWs203JM="
    Public Shared Text669 As String = Decrypt(Encoded669)
    Public Shared Encoded670 As String = "wyEcWs203JM="
    Public Shared Text670 As String = Decrypt(Encoded670)
    Public Shared Encoded671 As String = "wyEcWs203JM="
    Public Shared Text671 As String = Decrypt(Encoded671)
    Public Shared Encoded672 As String = "wyEcWs203JM="
    Public Shared Text672 As String = Decrypt(Encoded672)
    Public Shared Encoded673 As String = "wyEcWs203JM="
    Public Shared Text673 As String = Decrypt(Encoded673)
    Public Shared Encoded674 As String = "wyEcWs203JM="
    Public Shared Text674 As String = Decrypt(Encoded674)
    Public Shared Encoded675 As String = "wyEcWs203JM="
    Public Shared Text675 As String = Decrypt(Encoded675)
    ''' <summary>
    ''' Encoded679 repeats this text, and Encoded680 repeats Encoded677.
    ''' </summary>
    Public Shared Encoded676 As String = "xf/Mt4dQOmDHngzemcT3/tWnQSpVqAqqqqMdsFzG+ROnMOpe5MEgCQ=="
    Public Shared Text676 As String = Decrypt(Encoded676)
    Public Shared Encoded677 As String = "FrVSxa4gCPZ9MYDxMjKpk4YcNGaYoNev+MyPOlIiJ64="
    Public Shared Text677 As String = Decrypt(Encoded677)
    Public Shared Encoded678 As String = "ipFjG4rftQIgtgk3v2Rqs92yrJFeiQ0S"
    Public Shared Text678 As String = Decrypt(Encoded678)
    Public Shared Encoded679 As String = "xf/Mt4dQOmDHngzemcT3/tWnQSpVqAqqqqMdsFzG+ROnMOpe5MEgCQ=="
    Public Shared Text679 As String = Decrypt(Encoded679)
    Public Shared Encoded680 As String = "FrVSxa4gCPZ9MYDxMjKpk4YcNGaYoNev+MyPOlIiJ64="
    Public Shared Text680 As String = Decrypt(Encoded680)
    Public Shared Encoded681 As String = "FzfqmeZJ7uV6WHVyrZeMFA=="
    Public Shared Text681 As String = Decrypt(Encoded681)
    Public Shared Encoded682 As String = "FzfqmeZJ7uUIw+9PUvvLZspRZNKzqcwzmxG98g6Brrg="
    Public Shared Text682 As String = Decrypt(Encoded682)
    Public Shared Encoded683 As String = "vDYoljz4D1drvJMPkG4g3510FYraF6uM7IdgyD/Iy06NH5nMI6eWjviojsFe0NLpsdiCT4nCLcI="
    Public Shared Text683 As String = Decrypt(Encoded683)
    ''' <summary>
    ''' This equals Encoded227 and the other entries of the three-entry pattern.
    ''' </summary>
    Public Shared Encoded684 As String = "dX85NilzSvNHTR2HoUxGmL3/abdViZSc"
    Public Shared Text684 As String = Decrypt(Encoded684)
    ''' <summary>
    ''' This equals Encoded70.
    ''' </summary>
    Public Shared Encoded685 As String = "+GVtChhcvEcLNSPXnaPGHRbxMm4zr/1gYxd4ZI1HNFM="
    Public Shared Text685 As String = Decrypt(Encoded685)
    Public Shared Encoded686 As String = "AEb8tjKlvrhSMBODrnCUR3T4YJW9/vgIuc8O1NtHh4+tgUAbiaE4ESt5HRqlIWODIGevWWIOrlBOugk2jE9+MCSHooPyA5eWeogtAisb9xW3kSsKszQ3VVLVUGjd4jxgr4aQFBqgOeJbPpgRTd5y0iMeCGCjZh29TVzhy0m60C9AoVxVUHIDSw=="
    Public Shared Text686 As String = Decrypt(Encoded686)
    ''' <summary>
    ''' This equals Encoded377.
    ''' </summary>
    Public Shared Encoded687 As String = "jHAyeJ9PC08+/ITxXQfp2afY1OUFZOVW"
    Public Shared Text687 As String = Decrypt(Encoded687)
    Public Shared Encoded688 As String = "dLFutnUk/rwRA9EH5/oqxA=="
    Public Shared Text688 As String = Decrypt(Encoded688)
    Public Shared Encoded689 As String = "+GVtChhcvEcLNSPXnaPGHRbxMm4zr/1gBhY0THMeQDw="
    Public Shared Text689 As String = Decrypt(Encoded689)
    Public Shared Encoded690 As String = "H4aGcJl9+7SlMDhwTTavAiCpRoDu26TKj6utqjfr7pw/KJQOghHBKg=="
    Public Shared Text690 As String = Decrypt(Encoded690)
    Public Shared Encoded691 As String = "7jNNz/z5cMTACbBkd/u3E+mXvlf8FI8t"
    Public Shared Text691 As String = Decrypt(Encoded691)
    Public Shared Encoded692 As String = "RlzDHDNNS06ktzQwmJ3F7g=="
    Public Shared Text692 As String = Decrypt(Encoded692)
    Public Shared Encoded693 As String = "BL1wrkjZI9/37q3x4nVarNc0jZS/pxip"
    Public Shared Text693 As String = Decrypt(Encoded693)
    Public Shared Encoded694 As String = "xf/Mt4dQOmAxouOxGD/VcEbhROxgMjpMRoAIWHabW0iARsBTi3JQGeqka+OBgerSmqBJYbVkY64="
    Public Shared Text694 As String = Decrypt(Encoded694)
    Public Shared Encoded695 As String = "UqAuWmxUl7FTJYJ0aQzA7ZyKNg7SCF540xg/ps4CoAc="
    Public Shared Text695 As String = Decrypt(Encoded695)
    ''' <summary>
    ''' Encoded696 and Encoded697 share their first 11 Base64 characters, which fix the first 8
    ''' bytes, one whole block. With the same key and IV, Text696 and Text697 therefore begin with
    ''' the same four characters.
    ''' </summary>
    Public Shared Encoded696 As String = "gy/h5b00QAeYk0/u1UCNTA=="
    Public Shared Text696 As String = Decrypt(Encoded696)
    Public Shared Encoded697 As String = "gy/h5b00QAeFZPT0CphTfA=="
    Public Shared Text697 As String = Decrypt(Encoded697)
    Public Shared Encoded698 As String = "gy/h5b00QAdKQ5JDZkg7ew=="
    Public Shared Text698 As String = Decrypt(Encoded698)
    Public Shared Encoded699 As String = "gy/h5b00QAf/yVosrItxqw=="
    Public Shared Text699 As String = Decrypt(Encoded699)
    ''' <summary>
    ''' Encoded700 and Encoded701 are 12 characters each, which is 8 bytes, a single block.
    ''' </summary>
    Public Shared Encoded700 As String = "bDVCVnbcbkw="
    Public Shared Text700 As String = Decrypt(Encoded700)
    Public Shared Encoded701 As String = "MmyVA3puQMk="
    ''' <summary>
    ''' This is the last initializer. The runtime runs the shared initialization once, and another
    ''' thread that touches the class while it runs waits until this line has finished. Afterwards
    ''' State holds the objects left from decoding Encoded701.
    ''' </summary>
    Public Shared Text701 As String = Decrypt(Encoded701)
    ''' <summary>
    ''' This is working storage shared by every DecryptBase64 call, and each call overwrites its
    ''' fields. After start-up it holds the objects and values from the last string decoded. It has
    ''' no initializer, so its default value is already in place when the TextN initializers above
    ''' call Decrypt. An initializer added here would run only after all of them had finished.
    ''' </summary>
    Public Shared State As DecryptState
#End Region

    ''' <summary>
    ''' Decodes one encoded text and is called by every TextN initializer. It returns an empty
    ''' string for Nothing, invalid or undecodable input, and never raises an error. That matters
    ''' because the calls run during shared-field initialization.
    ''' </summary>
    Public Shared Function Decrypt(ByVal sInString As String) As String
        ' This starting value is replaced on the next line before anything reads it.
        Dim sDecrypted As String = String.Empty
        ' All decoding and error handling happen in DecryptBase64, and Decrypt adds no checks of
        ' its own. A change to how a failed entry is reported belongs there, and it would reach
        ' every TextN initializer at once.
        sDecrypted = DecryptBase64(sInString)
        Dim sResult As String = sDecrypted
        ' The value passes through unchanged, so Decrypt and DecryptBase64 give identical results
        ' for the same input.
        Return sResult
    End Function

    ''' <summary>
    ''' Returns 2 for an even number and 1 for an odd one. The / operator gives a Double, and CInt
    ''' rounds halves to the nearest even whole number. Worked numbers: 4 / 2 = 2, which matches, so
    ''' the result is 2. 7 / 2 = 3.5, which CInt rounds to 4 and does not match, so the result is 1.
    ''' 0 gives 2. -3 / 2 = -1.5, which rounds to -2 and does not match, so the result is 1. IIf
    ''' returns Object, and both branches are evaluated, so the CInt around it turns the result back
    ''' into an Integer.
    ''' </summary>
    Public Shared Function ParityStep(ByVal iNumber As Integer) As Integer
        ' iNumber / 2 is Double division, and every Integer divided by 2 can be held exactly as a
        ' Double. The equality test therefore has no rounding error, and only CInt's rounding of a
        ' .5 remainder decides the branch. Integer.MinValue gives -1073741824 on both sides, so it
        ' counts as even and does not overflow.
        Return CInt(IIf(iNumber / 2 = CInt(iNumber / 2), 2, 1))
    End Function

    ''' <summary>
    ''' Returns one hexadecimal code followed by a single space. DecryptBase64 splits on that space,
    ''' so the space must stay, and there must be only one.
    ''' </summary>
    Public Shared Function FirstCodePart() As String
        ' DecryptBase64 reads this text as one hexadecimal number and turns it into a single
        ' password character, not two. Its value is below 80 hexadecimal, so Chr gives the same
        ' character for it on every code page.
        Return "31 "
    End Function

    ''' <summary>
    ''' Second code of the password. The same trailing-space rule applies as for FirstCodePart.
    ''' </summary>
    Public Shared Function SecondCodePart() As String
        ' If this trailing space were dropped, the joined text would be "31 3233 " and the split
        ' would give two parts, "31" and "3233". Hexadecimal 3233 is above 255, so ChrW would add
        ' one character in place of two. The password and the derived key would change, and the
        ' texts would no longer decode.
        Return "32 "
    End Function

    ''' <summary>
    ''' Third code of the password. Its trailing space is removed by the Trim in DecryptBase64
    ''' before the split.
    ''' </summary>
    Public Shared Function ThirdCodePart() As String
        ' Because Trim removes this last trailing space, dropping it would leave the password
        ' unchanged. Adding a fourth part after this one would add a fourth password character and
        ' change the derived key.
        Return "33 "
    End Function

    ''' <summary>
    ''' Joins the three code parts in a fixed order. That order sets the order of the password's
    ''' characters. Swapping any two parts, or changing one code, changes the password and so the
    ''' derived key. Every existing EncodedN would then fail to decode and come back empty.
    ''' </summary>
    Public Shared Function BuildCodePrefix() As String
        ' sDPKey only receives the finished text so it can be returned.
        Dim sDPKey As String

        ' Starting from an empty string, the three appends below give "31 32 33 ". That is nine
        ' characters: three codes, each followed by one space.
        Dim sKey As String = ""
        sKey &= FirstCodePart()
        sKey &= SecondCodePart()
        ' No separator is added here, because each part supplies its own trailing space. The
        ' joined text therefore depends on every part ending in exactly one space.
        sKey &= ThirdCodePart()

        sDPKey = sKey
        Return sDPKey

    End Function

    ''' <summary>
    ''' Turns one encoded text back into plain text in four steps. It reads the Base64 into bytes.
    ''' It derives a Triple DES key and IV from a fixed password and a salt taken from a fixed key
    ''' string. It decrypts the bytes in the default CBC mode with PKCS7 padding. It reads the
    ''' result as UTF-16. Each call rebuilds the password, salt and derivation from scratch, which
    ''' is why each call gives the same key and IV. Any exception along the way gives an empty
    ''' string, so this function never throws to its callers.
    ''' </summary>
    Public Shared Function DecryptBase64(ByVal sInString As String) As String

        ' sDecrypted is assigned on both paths, at the end of the Try and in the Catch, so it
        ' always has a value when the function returns.
        Dim sDecrypted As String
        ' sKey first holds the literal key text and is then replaced by its reversed and shifted
        ' form. ReverseAndShift keeps the length, so the 16 characters stay 16 and give the 8-byte
        ' salt worked out below.
        Dim sKey As String
        ' i indexes only the salt bytes. The password loop uses the shared State.Index instead, so
        ' the two loops use separate counters.
        Dim i As Integer
        ' sPassword starts as "" and is replaced by the built password before PasswordDeriveBytes
        ' reads it. If anything earlier throws, the Catch runs and this starting value is never
        ' used.
        Dim sPassword As String = ""
        ' After the split, sParts holds one string per code, which is "31", "32" and "33" with the
        ' current code parts.
        Dim sParts As String()
        ' These are the Base64 input as raw bytes. Triple DES works on 8-byte blocks, so this
        ' length must be a multiple of 8. For example, 44 Base64 characters with one '=' give 11 ×
        ' 3 − 1 = 32 bytes, which is four blocks.
        Dim inputEncryptedBytes As Byte()
        ' This receives the decrypted bytes after the padding is removed and before they are read
        ' as text.
        Dim stOutString As Byte()
        ' The stream is created fresh on each call as a local. The output written for one string
        ' therefore never mixes with the output of an earlier call.
        Dim m_swMemStream As System.IO.MemoryStream
        ' bySalt is rebuilt from sKey on every call and sized by the ReDim below, so its length
        ' follows the key's length.
        Dim bySalt As Byte()

        ' The key string is never used as the cipher key itself. Once shifted, it only supplies
        ' the salt bytes.
        Try
            'Key to use...required to decrypt
            sKey = "6FE83GG424CB8623"

            'Turn String backwards and shift each character down by one
            sKey = ReverseAndShift(sKey)

            ' State is shared between calls, so Result has to be cleared first. Without this, the
            ' password built below would keep growing with each string decoded, and every string
            ' after the first would fail and come back empty.
            State.Result = ""

            ' The text from BuildCodePrefix ends with a space, and Trim removes it before the
            ' split. Without the Trim, Split would return an empty last part, CInt("&H") would
            ' throw, and every text would be empty. Parts must be separated by exactly one space,
            ' since two spaces in a row produce an empty part with the same result.
            sParts = Trim(BuildCodePrefix()).Split(" "c)
            ' The loop counter is a field of the shared State. When the loop ends it holds the
            ' number of parts.
            For State.Index = 0 To sParts.GetUpperBound(0)
                ' Each part is read as a hexadecimal code and added to the password as one
                ' character. Codes above 255 go through ChrW. Codes up to 255 go through Chr,
                ' which maps values from 128 to 255 through the system ANSI code page. A code in
                ' that range could therefore give a different password on another machine, and
                ' every text would come back empty there. A code above 65535 makes ChrW throw and
                ' also ends in the Catch.
                If CInt("&H" & sParts(State.Index)) > 255 Then
                    ' The part is parsed a second time here and gives the same value as in the
                    ' test above. With the current parts "31", "32" and "33", all at or below FF
                    ' hexadecimal, this branch is not taken. It would be taken for a part such as
                    ' "3233".
                    State.Result = State.Result & ChrW(CInt("&H" & sParts(State.Index)))
                Else
                    ' For the current parts this line runs three times, so the password is three
                    ' characters long. Each of their values is below 80 hexadecimal, the range
                    ' where Chr gives the same character as ChrW on every code page.
                    State.Result = State.Result & Chr(CInt("&H" & sParts(State.Index)))
                End If
            Next

            ' The password is copied to a local here. The key derivation below reads this copy,
            ' not the shared State.Result.
            sPassword = State.Result

            'Take the Key, convert to ByteOutput
            ReDim bySalt(CInt(sKey.Length / 2 - 1))
            ' Each two characters of the shifted key are read as one hexadecimal byte of the salt.
            ' Worked number: a 16-character key gives an upper bound of 16 / 2 - 1 = 7, so the
            ' salt has 8 bytes. A 15-character key gives 6.5, which CInt rounds to the even value
            ' 6, so the salt has 7 bytes and the last character is ignored. A pair that is not
            ' valid hexadecimal makes ToByte throw, and every text decodes to empty.
            For i = 0 To bySalt.Length - 1
                ' For i = 0 the pair is characters 0 and 1 of sKey. For i = 7, the last pass with
                ' an 8-byte salt, it is characters 14 and 15. Convert.ToByte with base 16 accepts
                ' upper- and lower-case hexadecimal digits, and each pair gives a value from 0 to
                ' 255.
                bySalt(i) = System.Convert.ToByte(sKey.Substring(i * 2, 2), 16)
            Next

            'convert string to a byte array
            inputEncryptedBytes = System.Convert.FromBase64String(sInString)

            ' used to derive the initialization vector and key from the password
            State.KeyDerivation = New System.Security.Cryptography.PasswordDeriveBytes(sPassword, bySalt)
            ' holds the decrypted output
            m_swMemStream = New System.IO.MemoryStream()
            ' set up a 3Des provider
            State.TripleDes = System.Security.Cryptography.TripleDES.Create()
            ' pull the Key from the derived bytes generator
            State.TripleDes.Key = State.KeyDerivation.GetBytes(16)
            ' pull the IV from the derived bytes generator
            State.TripleDes.IV = State.KeyDerivation.GetBytes(8)
            ' set up a decrypting stream
            State.DecryptStream = New System.Security.Cryptography.CryptoStream(m_swMemStream, State.TripleDes.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)
            ' The key and IV above come from a new PasswordDeriveBytes created on each call.
            ' GetBytes keeps reading from one running output, so the 16 key bytes must be taken
            ' before the 8 IV bytes. Swapping those two lines, or reusing one instance for a later
            ' string, would give different key and IV bytes, and every text would decode wrongly.
            ' Sixteen key bytes select two-key Triple DES, and eight IV bytes match its 64-bit
            ' block.
            State.DecryptStream.Write(inputEncryptedBytes, 0, inputEncryptedBytes.Length)
            ' Close pushes the final block through the decryptor and removes the padding. A wrong
            ' key or IV, or a ciphertext whose length is not a multiple of 8 bytes, fails at this
            ' point with a CryptographicException, and the Catch below turns it into an empty
            ' string. A wrong key can, rarely, pass the padding check and produce meaningless text
            ' instead.
            State.DecryptStream.Close()

            ' ToArray still returns the written bytes after the CryptoStream has closed the
            ' MemoryStream underneath it.
            stOutString = m_swMemStream.ToArray()
            ' The plain bytes are read as UTF-16 little-endian, two bytes per character. Worked
            ' number: a ciphertext of one 8-byte block holds at most 7 plain bytes once the
            ' padding is removed. That is at most three whole characters, and an odd leftover byte
            ' does not form a character of its own.
            sDecrypted = System.Text.Encoding.Unicode.GetString(stOutString)

        Catch ex As Exception
            ' Every failure ends here: Nothing or invalid Base64 input, key material that cannot
            ' be parsed, a code that cannot be converted, or a padding error. The exception is
            ' discarded, so an empty result is the only sign that anything went wrong.
            sDecrypted = String.Empty
        End Try

        ' The result is never Nothing. It is either the decoded text or String.Empty.
        Return sDecrypted

    End Function

    ''' <summary>
    ''' Reverses the string, then lowers each character's code by one. Worked example: "abc"
    ''' reverses to "cba" and becomes "ba`". An empty string returns an empty string. The loop runs
    ''' from 1 because Mid counts positions from 1.
    ''' </summary>
    Public Shared Function ReverseAndShift(ByVal s As String) As String

        ' sResult only carries the finished text to the Return.
        Dim sResult As String
        ' i counts 1-based positions, because Mid reads from position 1.
        Dim i As Integer
        Dim sTemp As String
        ' sTemp starts empty and grows by one character on each pass. The result therefore has
        ' exactly as many characters as s, which is why the 16-character key stays 16 characters
        ' and still gives an 8-byte salt.
        sTemp = String.Empty

        ' StrReverse(s) is evaluated again on every pass and gives the same string each time, so
        ' pass i always reads the i-th character of the reversed text. A Nothing argument would
        ' make s.Length throw here. Inside DecryptBase64's Try, that would end in an empty result.
        For i = 1 To s.Length
            ' A character with code 0 would shift to -1, which ChrW accepts and turns into U+FFFF.
            ' The result depends only on the input string.
            sTemp &= ChrW(AscW(Mid(StrReverse(s), i, 1)) - 1)
        Next

        sResult = sTemp
        Return sResult

    End Function

    ''' <summary>
    ''' Working fields for DecryptBase64. This is a structure, a value type, so the code changes the
    ''' shared State in place through State.Field. A copy of State taken into a local variable would
    ''' be a separate value, and changes to it would not reach the shared field.
    ''' </summary>
    Public Structure DecryptState
        ''' <summary>
        ''' After a call that completes, this refers to the CryptoStream that call has already
        ''' closed. The next call replaces it with a new one.
        ''' </summary>
        Public DecryptStream As System.Security.Cryptography.CryptoStream
        ''' <summary>
        ''' This is replaced by a new Triple DES object on each call, holding the key and IV derived
        ''' for that call.
        ''' </summary>
        Public TripleDes As System.Security.Cryptography.TripleDES
        ''' <summary>
        ''' A new PasswordDeriveBytes is stored here on each call, so each call's GetBytes reads
        ''' start at the beginning of the derived output.
        ''' </summary>
        Public KeyDerivation As System.Security.Cryptography.PasswordDeriveBytes
        Public Reader As System.IO.StreamReader
        ''' <summary>
        ''' This is built up one character per code part inside DecryptBase64 and then copied to
        ''' sPassword. With the current parts it ends each call as a three-character string.
        ''' </summary>
        Public Result As String
        ''' <summary>
        ''' With the three current parts, the loop body runs for 0, 1 and 2 and the counter stops at
        ''' 3.
        ''' </summary>
        Public Index As Integer

        ''' <summary>
        ''' Sets only Index. Result and the object fields keep their defaults, Nothing and 0. A
        ''' structure also always has the parameterless default, which the shared State field uses.
        ''' </summary>
        Public Sub New(ByVal startIndex As Integer)
            ' An Index set here would not survive a DecryptBase64 call, because that method's For
            ' loop assigns State.Index from 0 upward.
            Index = startIndex
        End Sub

        ''' <summary>
        ''' Sets only Result. Index stays 0 and the object fields stay Nothing.
        ''' </summary>
        Public Sub New(ByVal startText As String)
            ' Text set here never reaches the password, because DecryptBase64 sets State.Result to
            ' "" before appending any characters.
            Result = startText
        End Sub
    End Structure

End Class
