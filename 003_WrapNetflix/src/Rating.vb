Option Explicit On
Option Infer Off
Option Strict On

''' <summary>
''' A user's rating of a title. The star ratings count half stars and form one range, from
''' HalfStar to FiveStars; RatingString sends them as that count.
''' </summary>
Public Enum Rating
  None = 0
  NotInterested = -1
  HalfStar = 1
  OneStar = 2
  OneAndAHalfStars = 3
  TwoStars = 4
  TwoAndAHalfStars = 5
  ThreeStars = 6
  ThreeAndAHalfStars = 7
  FourStars = 8
  FourAndAHalfStars = 9
  FiveStars = 10
End Enum
